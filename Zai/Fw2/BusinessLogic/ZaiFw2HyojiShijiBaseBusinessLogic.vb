' Passes one result dataset between callers and ZaiFw2HyojiShijiBaseResultDac, reading it with
' SelectData and writing it with WriteData. Each method creates its own data-access object, so no
' state is kept between calls.
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Public Class ZaiFw2HyojiShijiBaseBusinessLogic
    Inherits BusinessLogicBase
    ''' <summary>
    ''' isShiwakeBase is passed to SelectData unchanged.
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData, ByVal isShiwakeBase As Boolean) As ZaiFw2HyojiShijiBaseResultData
        Dim dac As ZaiFw2HyojiShijiBaseResultDac = New ZaiFw2HyojiShijiBaseResultDac()
        Return dac.SelectData(userContext, isShiwakeBase)
    End Function
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiFw2HyojiShijiBaseResultData)
        Dim dac As ZaiFw2HyojiShijiBaseResultDac = New ZaiFw2HyojiShijiBaseResultDac()
        dac.WriteData(userContext, dataResult)
    End Sub
End Class
