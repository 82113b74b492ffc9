''' <summary>
''' Calls for the Honshiten screen. GetData and SetData read and write one ZaiSpHonshitenResultData,
''' and GetKomonsakiBumonInfoData returns a plain DataSet. Two further checks return a count and a
''' string. Every call goes through the inherited Invoke, and its reply is converted with
''' DirectCast, CInt or CStr.
''' </summary>
Public Class ZaiSpHonshitenBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpHonshitenResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpHonshitenResultData)
    End Function


    Public Function GetKomonsakiBumonInfoData(ByVal userContext As Framework.Data.UserContextData) As System.Data.DataSet
        Return DirectCast(MyBase.Invoke(userContext, "GetKomonsakiBumonInfoData"), System.Data.DataSet)
    End Function

    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, ByVal dataResult As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpHonshitenResultData)
        MyBase.Invoke(userContext, "SetData", dataResult)
    End Sub

    ''' <summary>
    ''' The naibuID array, two dates, two month numbers and torihikiKbn are forwarded in that order.
    ''' </summary>
    Public Function GetShiwakeNoResetCount(ByVal userContext As Framework.Data.UserContextData, ByVal naibuID() As Integer, ByVal fromDate As Date, _
                ByVal toDate As Date, ByVal fromMonth As Integer, ByVal toMonth As Integer, _
                ByVal torihikiKbn As Boolean) As Integer
        ' CInt turns a Nothing reply into 0, so a missing result reads the same as a zero count.
        Return CInt(MyBase.Invoke(userContext, "GetShiwakeNoResetCount", naibuID, fromDate, toDate, fromMonth, toMonth, torihikiKbn))
    End Function

    ''' <summary>
    ''' fromDate and toDate are DateTime, which is the same type as Date in GetShiwakeNoResetCount.
    ''' </summary>
    Public Function GetBranchUsedCodeExists(ByVal userContext As Framework.Data.UserContextData, ByVal branchNaibuID As Integer, _
        ByVal fromDate As DateTime, ByVal toDate As DateTime, ByVal kessanKbn As String) As String

        ' CStr leaves a Nothing reply as Nothing, so callers must test for Nothing as well as for
        ' particular strings.
        Return CStr(MyBase.Invoke(userContext, "GetBranchUsedCodeExists", branchNaibuID, fromDate, toDate, kessanKbn))

    End Function

End Class
