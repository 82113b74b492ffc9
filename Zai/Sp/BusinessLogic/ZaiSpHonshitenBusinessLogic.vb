' Routes reads and writes of ZaiSpHonshitenResultData, the bumon info query and two further
' queries to data-access classes, creating a new DAC on each call and keeping no state between
' calls.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess

Public Class ZaiSpHonshitenBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiSpHonshitenResultData

        Dim dac = New ZaiSpHonshitenResultDac()
        Return dac.SelectData(userContext)

    End Function

    Public Function GetKomonsakiBumonInfoData(ByVal userContext As UserContextData) As DataSet

        Dim dac = New ZaiSpHonshitenResultDac()
        Return dac.SelectKomonsakiBumonInfoData(userContext)

    End Function

    Public Sub SetData(ByVal userContext As UserContextData, dataResult As ZaiSpHonshitenResultData)

        Dim dac = New ZaiSpHonshitenResultDac()
        dac.WriteData(userContext, dataResult)

    End Sub
    ''' <summary>
    ''' Queries ZaiFw2ShiwakeDenpyoDac with JimushoID from userContext plus the caller's ID array,
    ''' date range, month range and torihikiKbn, and returns its integer result as is.
    ''' </summary>
    Public Function GetShiwakeNoResetCount(userContext As UserContextData, naibuID() As Int32, fromDate As Date, toDate As Date, fromMonth As Integer, toMonth As Integer, torihikiKbn As Boolean) As Integer
        Return New Fw2.DataAccess.ZaiFw2ShiwakeDenpyoDac().SelectInfoFw2ShiwakeDenpyoNoReset(
            userContext.JimushoID, naibuID, fromDate, toDate, fromMonth, toMonth, torihikiKbn)
    End Function
    ''' <summary>
    ''' Adds JimushoID and Komonsaki.NaibuID from userContext to the caller's arguments and returns
    ''' the DAC's string unchanged.
    ''' </summary>
    Public Function GetBranchUsedCodeExists(userContext As UserContextData, branchNaibuID As Integer, fromDate As Date, toDate As Date, kessanKbn As String) As String
        Return New ZaiSpHonshitenResultDac().GetBranchUsedCodeExists(userContext.JimushoID, userContext.Komonsaki.NaibuID, branchNaibuID, fromDate, toDate, kessanKbn)
    End Function
End Class
