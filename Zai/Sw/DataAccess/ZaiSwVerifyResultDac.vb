' Reads and writes the data for importing journal verification results for one client, identified
' by the user context's office ID and internal ID. SelectData gathers client info, tax-category,
' tax-rate, sub-account, verification-setting and invoice special-ratio masters, plus the database
' clock, into one result object. UpdateInsertData writes the changed voucher rows and renumbers
' newly added vouchers upward from the stored maximum serial number. It then moves those new
' numbers into added history rows and saves the verification settings, all on the caller's
' connection and transaction. GetShiwakeForTsuki returns the vouchers in a date range together
' with the latest history row of each.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 仕訳検証結果履歴取込DAC
''' </summary>
Public Class ZaiSwVerifyResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="userContext">利用者情報DTO</param>
    ''' <returns>検証結果する関連データ</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSwVerifyResultData
        ' Any failure from one of the DAC calls or from casting their results is rethrown as
        ' Pap05DBException with the original as inner exception, so callers see one exception type
        ' for this read.
        Try
            Dim resultData As New ZaiSwVerifyResultData
            Dim dac As New CmmKomonsakiInfoDac
            ' Each master is loaded with the same office ID and internal ID and no extra filters,
            ' and its DataSet is cast directly to the typed dataset. Unlike the others, the early
            ' consumption-tax setting and the invoice special ratio are requested with version 0
            ' rather than the user's sub-system version.
            Dim ds As DataSet = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.CmmKomonsakiInfoData = DirectCast(ds, CmmKomonsakiInfoData)
            ds = Nothing
            ' 顧問先の早期消費税区分の取得
            resultData.CmmKomonsakiEarlyShohizeiInfoData = DirectCast(New CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmKomonsakiEarlyShohizeiInfoData)
            ' 財務システム１(販売等)基本情報
            Dim basicInfoDac As New ZaiBasicInfoDac
            ds = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiBasicInfoData = DirectCast(ds, ZaiBasicInfoData)
            ds = Nothing
            ' 課税区分マスタ
            Dim zaiKazeiKbnDac As New ZaiKazeiKbnDac
            ds = zaiKazeiKbnDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiKazeiKbnData = DirectCast(ds, ZaiKazeiKbnData)
            ds = Nothing
            ' 課税区分設定
            Dim zaiKazeiKbnSetteiDac As New ZaiKazeiKbnSetteiDac
            ds = zaiKazeiKbnSetteiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiKazeiKbnSetteiData = DirectCast(ds, ZaiKazeiKbnSetteiData)
            ds = Nothing
            ' 税率マスタ
            Dim zaiZeiritsuDac As New ZaiZeiritsuDac
            ds = zaiZeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiZeiritsuData = DirectCast(ds, ZaiZeiritsuData)
            ds = Nothing
            ' 検証項目処理区分設定
            Dim zaiVerifyItemCheckSetteiDac As New ZaiVerifyItemCheckSetteiDac
            ds = zaiVerifyItemCheckSetteiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiVerifyItemCheckSetteiData = DirectCast(ds, ZaiVerifyItemCheckSetteiData)
            ds = Nothing
            ' 補助科目情報
            Dim zaiHojoKamokuDac As New ZaiHojoKamokuDac
            ds = zaiHojoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiHojoKamokuData = DirectCast(ds, ZaiHojoKamokuData)
            ds = Nothing
            ' インボイス特例割合情報
            resultData.TokureiData = DirectCast(New ZaiInvoiceTokureiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiInvoiceTokureiInfoData)
            ' DBの現在時刻を取得
            resultData.DBDateTime = GetDBDateTime(userContext)
            ' DBDateTime comes from the database server's GETDATE(), so it reflects the server
            ' clock rather than the application host's.
            Return resultData
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function
    ''' <summary>
    ''' 更新/追加
    ''' </summary>
    ''' <param name="userContext">利用者情報DTO</param>
    ''' <param name="resultData">検証結果更新の関連データ</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    Public Sub UpdateInsertData(ByVal userContext As UserContextData, _
                                ByVal resultData As ZaiSwVerifyResultData, _
                                ByVal con As SqlClient.SqlConnection, _
                                ByVal trans As SqlClient.SqlTransaction, _
                                ByVal dataVersion As Integer)

        ' 変更内容はVOに設定され、VOはDACに渡される
        ' M_ZaiShiwakeDenpyo
        Dim modData As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoDataTable = resultData.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyo.GetChanges(DataRowState.Modified)
        ' GetChanges yields Nothing when no row is in that state, which is why each block below is
        ' guarded; modified rows go to UpdateInfo and added rows to InsertInfo.
        Dim addData As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoDataTable = resultData.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyo.GetChanges(DataRowState.Added)

        Dim dac As New ZaiShiwakeDenpyoDac
        ' Maps each added voucher's incoming serial number to the number it is stored under;
        ' filled while inserting vouchers and read while inserting history, so the voucher block
        ' must run first.
        Dim serialNumberDic As New Dictionary(Of Integer, Integer)

        ' 変更
        If Not modData Is Nothing Then
            ' VOを作成する
            Dim vo As New ZaiShiwakeDenpyoData
            ' Rows are copied by ItemArray into a fresh typed dataset so that only the modified
            ' rows reach UpdateInfo.
            For i As Integer = 0 To modData.Rows.Count - 1
                Dim rowVo As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = DirectCast(vo.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow, ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow)
                rowVo.ItemArray = modData(i).ItemArray
                vo.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(rowVo)
            Next
            dac.UpdateInfo(vo, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
        End If

        ' 追加
        If Not addData Is Nothing Then
            ' VOを作成する
            Dim vo As New ZaiShiwakeDenpyoData
            ' シリアル番号の最大値取得
            Dim maxSerialNumber As Integer = dac.GetMaxSerialNumber(userContext, con, trans)
            ' Added rows are taken in descending order of incoming serial, each taking the next
            ' value above the stored maximum. With a maximum of 100 and incoming serials 5 and 3,
            ' serial 5 becomes 101 and serial 3 becomes 102. Two added rows sharing one incoming
            ' serial make Dictionary.Add throw ArgumentException.
            For Each row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow In addData.Select("", "SerialNumber DESC")
                maxSerialNumber += 1
                Dim addRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = DirectCast(vo.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow, ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow)
                '変更前、変更後のシリアル番号を保管
                serialNumberDic.Add(row.SerialNumber, maxSerialNumber)
                ' The new number is set before the ItemArray copy, so the inserted row carries the
                ' renumbered serial.
                row.SerialNumber = maxSerialNumber

                addRow.ItemArray = row.ItemArray
                vo.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(addRow)
            Next
            ' The maximum lookup and the inserts all use the caller's connection and transaction;
            ' nothing here commits.
            dac.InsertInfo(vo, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
        End If

        ' 財務システム１(販売等)履歴
        '［追加］1レコードでも変更があれば変更履歴を追加する
        Dim addHistoryData As ZaiHistoryData.M_ZaiHistoryDataTable = DirectCast(resultData.ZaiHistoryData.M_ZaiHistory.GetChanges(DataRowState.Added), ZaiHistoryData.M_ZaiHistoryDataTable)

        ' DAC
        Dim historyDac As New ZaiHistoryDac

        ' Only history rows in the Added state are written; existing history is not updated or
        ' deleted here.
        If Not addHistoryData Is Nothing Then
            Dim vo As New ZaiHistoryData
            For i As Integer = 0 To addHistoryData.Rows.Count - 1
                'シリアル番号が変更されている場合は反映
                If serialNumberDic.ContainsKey(addHistoryData(i).SerialNumber) Then
                    addHistoryData(i).SerialNumber = serialNumberDic(addHistoryData(i).SerialNumber)
                End If

                Dim addRow As ZaiHistoryData.M_ZaiHistoryRow = DirectCast(vo.M_ZaiHistory.NewM_ZaiHistoryRow, ZaiHistoryData.M_ZaiHistoryRow)
                addRow.ItemArray = addHistoryData(i).ItemArray
                vo.M_ZaiHistory.AddM_ZaiHistoryRow(addRow)
            Next
            historyDac.InsertInfo(vo, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
        End If
        Dim zaiVerifyItemCheckSetteiDac As New ZaiVerifyItemCheckSetteiDac
        ' The verification-setting dataset is passed whole, not reduced with GetChanges, and is
        ' saved last in the same transaction.
        zaiVerifyItemCheckSetteiDac.UpdateInfo(resultData.ZaiVerifyItemCheckSetteiData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
    End Sub
    ''' <summary>
    ''' 月次取込対象の自動仕訳伝票データを取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="fromDate">取引日From</param>
    ''' <param name="toDate">取引日To</param>
    ''' <returns>月次取込対象の自動仕訳伝票</returns>
    Public Function GetShiwakeForTsuki(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal fromDate As Date, ByVal toDate As Date, ByVal kessanKbn As Boolean) As DataSet
        ' ParameterCollection
        Dim where As New StringBuilder
        where.Append("WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID AND DenpyoDate BETWEEN @FromDate AND @ToDate AND ")
        ' True selects only rows whose KessanKbn is '2', and false selects every other value;
        ' under SQL comparison rules a NULL KessanKbn matches neither.
        where.AppendFormat("KessanKbn{0} ", If(kessanKbn, "='2'", "<>'2'"))
        Dim param As DacBase.ParameterCollection
        Dim sql As New StringBuilder
        ' The batch returns two result sets: the filtered vouchers, then history rows. The same
        ' WHERE text is used in both, so both see the same vouchers and parameters.
        sql.Append("SELECT * FROM M_ZaiShiwakeDenpyo ")
        sql.Append(where)

        sql.Append("SELECT t0.* FROM M_ZaiHistory AS t0 ")
        sql.Append("INNER JOIN (")
        ' For each voucher serial in the filtered set, this finds the highest Renban in
        ' M_ZaiHistory. Joining back on office, internal ID, serial and Renban keeps only that
        ' latest row; serial 101 with Renban 1 to 3 yields only its Renban 3 row.
        sql.Append(" SELECT it0.JimushoID,it0.NaibuID,it0.SerialNumber,MAX(it0.Renban) AS Renban FROM M_ZaiHistory AS it0  ")
        sql.Append(" INNER JOIN (")
        sql.Append("  SELECT SerialNumber FROM M_ZaiShiwakeDenpyo ")
        sql.Append(where)
        sql.Append("  ) AS it1 ON ")
        sql.Append("   it1.SerialNumber=it0.SerialNumber ")
        sql.Append("  WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID ")
        sql.Append("  GROUP BY it0.JimushoID,it0.NaibuID,it0.SerialNumber ")
        sql.Append(") AS t1 ON ")
        sql.Append("t1.JimushoID=t0.JimushoID AND t1.NaibuID=t0.NaibuID AND t1.SerialNumber=t0.SerialNumber AND t1.Renban=t0.Renban")

        param = New DacBase.ParameterCollection
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        param.Add("@FromDate", fromDate)
        ' BETWEEN includes both FromDate and ToDate; dates and IDs are bound as parameters, and
        ' only the fixed KessanKbn fragment is placed in the SQL text.
        param.Add("@ToDate", toDate)
        Return ExecSelect(sql.ToString, param, AddressOf GetData, 0)
    End Function

    ''' <summary>
    ''' データテーブルの設定
    ''' </summary>
    Private Function GetData() As DataSet
        Dim res As New DataSet
        ' Merging an empty ZaiShiwakeDenpyoData gives the returned DataSet that typed dataset's
        ' table definitions before rows are loaded.
        res.Merge(New ZaiShiwakeDenpyoData)
        Return res
    End Function
    ''' <summary>
    ''' 現在時刻(DBの)を取得
    ''' </summary>
    ''' <param name="userContext">利用者情報DTO</param>
    ''' <returns>現在時刻</returns>
    Private Function GetDBDateTime(ByVal userContext As UserContextData) As DateTime
        ' The scalar returned for GETDATE() is converted to DateTime on return.
        Return ExecScalar("SELECT GETDATE();", New DacBase.ParameterCollection, userContext.SubSystemVersion)
    End Function

End Class
