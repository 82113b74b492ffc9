' Returns the invoice special-case base information for the office and client in the user context,
' read through ZaiInvoiceTokureiInfoDac and cast to ZaiInvoiceTokureiInfoData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Public Class ZaiFwInvoiceTokureiInfoLogic
    Inherits BusinessLogicBase

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     インボイス特例基本情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>インボイス特例情報</returns>
    ''' <history>
    '''     2023/04/03	新規作成
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Function GetInvoiceTokureiInfo(ByVal userContext As UserContextData) As ZaiInvoiceTokureiInfoData
        Dim dac As New ZaiInvoiceTokureiInfoDac
        ' No connection or transaction is passed, and the result is returned without an empty-row
        ' check.
        Return CType(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiInvoiceTokureiInfoData)
    End Function

End Class
