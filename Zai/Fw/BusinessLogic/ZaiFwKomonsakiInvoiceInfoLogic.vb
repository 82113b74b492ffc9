' Fetches the client's invoice-related (インボイス関連) data for the office and client in the user
' context through one Dac select and returns it unchanged, with no empty check and no caching.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' インボイス関連のビジネスロジッククラスです。
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwKomonsakiInvoiceInfoLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' インボイス関連のデータを取得します。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKomonsakiInvoiceInfoData(ByVal userContext As Framework.Data.UserContextData) As CmmKomonsakiInvoiceInfoData
        Dim dac As New CmmKomonsakiInvoiceInfoDac
        Dim data As CmmKomonsakiInvoiceInfoData
        data = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Return data
    End Function

End Class
