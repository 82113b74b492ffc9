' Fetches detail rows from the table-valued function dbo.UF_ZaiPjGetDaichoData for the context's
' office and internal ID. The rows are filtered by the input's period division, output-month
' range, closing-entry flag and project-code range, and ordered by department code, month count,
' kind, date and number. GetDaichoMeisaiData builds the query and parameters, then hands
' ExecSelect the factory GetCZaiDaichoMeisaiData, which supplies the empty typed dataset.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' ZaiPjDaichoDac
''' </summary>
''' <Histories>
'''     2025/08/20 機能改善(No.230)
''' </Histories>
<ClassVersion("13.1.0")> _
Public Class ZaiPjDaichoDac

    Inherits ZaiDacBase

    ''' <summary>
    ''' 台帳データ取得.
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキスト</param>
    ''' <returns>作成した台帳データ</returns>
    ''' <Histories>
    '''     2022/09/08 f#2141@ZaiPjYosanDac.SelectData参照でスクリプト文字列を作成.
    '''     2023/02/16 機能改善（No.17）台帳等の配布区分支出予定額
    ''' </Histories>
    Public Function GetDaichoMeisaiData(UserContext As UserContextData _
                                               , DaichoData As ZaiPjDaichoInputData _
                                               , Optional con As SqlClient.SqlConnection = Nothing _
                                               , Optional trans As SqlClient.SqlTransaction = Nothing _
                                               , Optional ByVal dataVersion As Integer = 0) As CZaiDaichoMeisaiData

        'SQL文定義
        Dim sqlMain As String = "SELECT " &
                                "BumonNaibuID,BumonCode,MeisaiKind,SerialNumber,Tsukisu,DenpyoDate,OutputDenpyoDate,InputSortNumber,DenpyoNumber,KamokuCode,JiKamokuCodeChar,KamokuHyojiName,Tekiyo,ShohizeiInfoJodan,ShohizeiInfoGedan" &
                                ",Zairyohi,Romuhi,Gaichuhi,Keihi,Total,JiInvoceAddName,JiSeikyuControlKbn,IsMenzei " &
                                "FROM dbo.UF_ZaiPjGetDaichoData (@jimushoID,@naibuID,@KiKbn,@FromOutputMonth,@ToOutputMonth,@KessanShiwake,@FromProjectCode,@ToProjectCode) " &
                                "ORDER BY " &
                                "BumonCode,Tsukisu,MeisaiKind,DenpyoDate,DenpyoNumber,InputSortNumber,SerialNumber,DaichoSortKey"

        'パラメータの設定
        Dim param As New DacBase.ParameterCollection()
        ' Office and internal IDs are taken from the user context rather than from DaichoData, so
        ' the input object cannot pick another office's data.
        param.Add("@jimushoID", UserContext.JimushoID)
        param.Add("@naibuID", UserContext.Komonsaki.NaibuID)
        param.Add("@KiKbn", DaichoData.KiKbn)
        ' The six filter values go to the function unchanged; no range check, swap or default is
        ' applied here, so an inverted month or project range is passed through as given.
        param.Add("@FromOutputMonth", DaichoData.FromOutputMonth)
        param.Add("@ToOutputMonth", DaichoData.ToOutputMonth)
        param.Add("@KessanShiwake", DaichoData.KessanShiwake)
        param.Add("@FromProjectCode", DaichoData.FromProjectCode)
        param.Add("@ToProjectCode", DaichoData.ToProjectCode)

        'SQL文発行
        If con Is Nothing Then
            ' Without a connection the overload with no connection or transaction is used.
            Return ExecSelect(sqlMain,
                              param,
                              AddressOf GetCZaiDaichoMeisaiData,
                              dataVersion)
        Else
            ' With a connection, the read runs on the caller's connection and transaction, so it
            ' can see rows changed earlier in that transaction.
            Return ExecSelect(con,
                              trans,
                              sqlMain,
                              param,
                              AddressOf GetCZaiDaichoMeisaiData,
                              dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 台帳明細データの返却用データセットを作成する。
    ''' </summary>
    ''' <returns>返却用データセット</returns>
    ''' <Histories>
    ''' 2014/06/04 Ⅰ.1.全体要件 大文字・小文字を識別するように設定
    ''' </Histories>
    Private Function GetCZaiDaichoMeisaiData() As DataSet
        ' Passed by address to ExecSelect as the factory for the result container; each call
        ' creates a fresh typed dataset.
        Dim retData As New CZaiDaichoMeisaiData

        ' The typed table is cast to DataTable to set CaseSensitive, so Select filters and sorts
        ' on it treat "a1" and "A1" as different values.
        CType(retData.C_ZaiDaichoMeisai, DataTable).CaseSensitive = True

        Return retData
    End Function

End Class
