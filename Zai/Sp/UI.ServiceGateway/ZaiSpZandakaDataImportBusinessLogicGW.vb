' Forwards a dataset and two ArrayLists to the SetData operation, and fetches a ZaiKanjoKamokuData
' table, each through the inherited Invoke with the operation named by string.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpZandakaDataImportBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Sub SetData(ByVal userContext As UserContextData, ByVal zandakaDataSet As System.Data.DataSet, ByVal isExistsZanArray As System.Collections.ArrayList, ByVal isExistsZankArray As System.Collections.ArrayList)
        ' The dataset and both ArrayLists are sent as given. Their contents are not checked here.
        Me.Invoke(userContext, "SetData", zandakaDataSet, isExistsZanArray, isExistsZankArray)
    End Sub

    Public Function GetKanjoKamokuTable(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData
        ' CType passes Nothing through unchanged but raises InvalidCastException if Invoke returns
        ' any other type.
        Return CType(Me.Invoke(userContext, "GetKanjoKamokuTable"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData)
    End Function
End Class
