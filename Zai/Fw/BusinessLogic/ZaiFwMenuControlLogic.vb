' Returns menu control data for the context's office and client through one Dac select, passing
' the result back unchanged and without caching.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 更新日:2010/06/14
''' </summary>
Public Class ZaiFwMenuControlLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    Public Function GetMenuControlData(ByVal UserContext As Framework.Data.UserContextData) As ZaiMenuControlData

        Dim ZaiMenuControlDac As New ZaiMenuControlDac
        Dim ZaiMenuControlDS As ZaiMenuControlData
        ZaiMenuControlDS = ZaiMenuControlDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return ZaiMenuControlDS

    End Function

End Class
