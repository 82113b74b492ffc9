' Builds the report data for printing V_ZaiShiwakeJishoMeisai rows in a JishoCode range.
' CreateReportData loads the output style, client, basic, early consumption tax and tax category
' master data for the office ID and internal ID in the user context. It then selects the view rows
' in range, sorted by JishoCode and MeisaiID. From those rows, GetHeaderDs takes the first and
' last codes, GetMeisaiDs copies each detail while blanking tax columns, and GetGokeiDs sums
' Kingaku per code. CreateReportData stores the two IDs in fields that GetMeisaiDs reads, so it
' must run first on the same instance.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiMsShiwakeJishoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Set at the start of CreateReportData and read by GetMeisaiDs when it filters the tax
    ''' category master, so GetMeisaiDs depends on CreateReportData having run first on this
    ''' instance.
    ''' </summary>
    Private jimushoID As String
    Private naibuID As Integer

    ''' <summary>リストデータ作成</summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="fromJishoCode">仕訳コード(From)</param>
    ''' <param name="toJishoCode">仕訳コード(To)</param>
    ''' <returns>リスト出力Result</returns>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal fromJishoCode As String, _
                                     ByVal toJishoCode As String) As ZaiMsShiwakeJishoListOutputResultData

        Me.jimushoID = userContext.JimushoID
        Me.naibuID = userContext.Komonsaki.NaibuID

        '初期化
        Dim resultData As New ZaiMsShiwakeJishoListOutputResultData
        'フラグセット
        resultData.OutputDataFlg = True

        '帳票出力スタイル情報を取得
        Dim ouputStyleDac As New ZaiOutputStyleDac
        ' The style dataset is handed back as loaded; nothing else in this class reads it.
        resultData.OutputStyleDs = ouputStyleDac.SelectInfo(Me.jimushoID, Me.naibuID, Nothing, Nothing, 0)
        ouputStyleDac = Nothing

        '後続で使用する顧問先データを取得
        Dim komonsakiDac As New CmmKomonsakiInfoDac
        Dim komonsakiData As CmmKomonsakiInfoData = komonsakiDac.SelectInfo(Me.jimushoID, Me.naibuID, Nothing, Nothing, 0)
        komonsakiDac = Nothing

        ' The early consumption tax info is combined below with the client and basic info to build
        ' the tax setting object.
        Dim earlyShohizeiLogic As New ZaiFwKomonsakiEarlyShohizeiInfoLogic
        Dim earlyShohizeiData As CmmKomonsakiEarlyShohizeiInfoData = earlyShohizeiLogic.GetKomonsakiEarlyShohizeiInfoData(userContext)

        '消費税設定データ作成
        Dim dac As New ZaiBasicInfoDac
        Dim basicInfoData As ZaiBasicInfoData = dac.SelectInfo(Me.jimushoID, Me.naibuID, Nothing, Nothing, 0)
        ' Only IsMenzei is later read from this object, for the date GetZeiritsuValidDate returns
        ' for EndOfYear; it decides whether GetMeisaiDs blanks every tax column.
        Dim zeisetteiData As New ZaiShohizeiSetting(komonsakiData, basicInfoData, earlyShohizeiData)
        '課税区分マスタを取得
        Dim kazeiKbnLogic As New ZaiFwKazeiKbnLogic
        ' The whole master is loaded once; GetMeisaiDs filters it per detail row instead of
        ' querying again.
        Dim kazeiKbnData As ZaiKazeiKbnData = kazeiKbnLogic.GetKazeiKbn(userContext)
        dac = Nothing

        'ヘッダーデータテーブルの取得
        Dim vzaiShiwakeJishoMeisaiDac As New VZaiShiwakeJishoMeisaiDac
        ' All view rows for the office and internal ID are loaded, and the code range is applied
        ' in memory below.
        Dim vzaiShiwakeJishoMeisaiData As VZaiShiwakeJishoMeisaiData = vzaiShiwakeJishoMeisaiDac.SelectInfo(Me.jimushoID, Me.naibuID, Nothing, Nothing, 0)
        vzaiShiwakeJishoMeisaiDac = Nothing

        Dim sql As String = String.Empty
        ' The range is inclusive and is used only when both codes are non-empty strings; if either
        ' is "", sql stays empty and Select returns every row. For example, from "100" to "200"
        ' gives the filter JishoCode >= '100' AND JishoCode <= '200'.
        If Not "".Equals(fromJishoCode) AndAlso Not "".Equals(toJishoCode) Then
            sql = String.Format("JishoCode >= '{0}' AND JishoCode <= '{1}' ", fromJishoCode, toJishoCode)
        End If
        Dim vzaiShiwakeJishoMeisaiDataRow() As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
        ' The sort order is required downstream: GetHeaderDs reads the first and last rows, and
        ' GetGokeiDs needs equal codes to sit next to each other.
        vzaiShiwakeJishoMeisaiDataRow = vzaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisai.Select(sql, "JishoCode ASC, MeisaiID ASC")
        ' With no rows, only the flag and style data are returned; the helper methods index
        ' element 0 and must not receive an empty array.
        If vzaiShiwakeJishoMeisaiDataRow.Length = 0 Then
            '0件の場合
            resultData.OutputDataFlg = False
        Else
            'ヘッダー部データ
            resultData.HeaderDs = GetHeaderDs(vzaiShiwakeJishoMeisaiDataRow)

            '明細行データ
            resultData.MeisaiDs = GetMeisaiDs( _
                zeisetteiData.GetShohizeiSetting _
                   (ZaiFwCommonLogic.GetZeiritsuValidDate _
                   (userContext, ZaiFwConst.KiKbn.EndOfYear)).IsMenzei _
                , kazeiKbnData _
                , vzaiShiwakeJishoMeisaiDataRow _
                )

            '合計行データ
            resultData.GokeiDs = GetGokeiDs(vzaiShiwakeJishoMeisaiDataRow)
        End If

        komonsakiData = Nothing
        basicInfoData = Nothing

        Return resultData

    End Function

    ''' <summary>ヘッダーデータを取得する</summary>
    ''' <param name="shiwakeJishoMeisaiDataRow">財務_仕訳台帳明細ビューデータ行</param>
    ''' <returns>仕訳台帳出力用ヘッダーデータ</returns>
    Public Function GetHeaderDs _
    (ByVal shiwakeJishoMeisaiDataRow() As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow) _
    As CZaiMsShiwakeJishoOutputHeaderData

        ' ヘッダーデータ作成
        Dim headerData As New CZaiMsShiwakeJishoOutputHeaderData

        'ヘッダーデータ作成
        Dim rowcount As Integer = shiwakeJishoMeisaiDataRow.Length
        Dim headerRow As CZaiMsShiwakeJishoOutputHeaderData.C_ZaiMsShiwakeJishoOutputHeaderRow = headerData.C_ZaiMsShiwakeJishoOutputHeader.NewC_ZaiMsShiwakeJishoOutputHeaderRow()
        ' The header shows the codes actually found, not the requested ones: a request for 100 to
        ' 200 that matches codes 120, 150 and 180 gives From 120 and To 180.
        headerRow.FromJishoCode = shiwakeJishoMeisaiDataRow(0).JishoCode
        headerRow.FromTorihikiTekiyoName = shiwakeJishoMeisaiDataRow(0).TorihikiTekiyoName
        headerRow.ToJishoCode = shiwakeJishoMeisaiDataRow(rowcount - 1).JishoCode
        headerRow.ToTorihikiTekiyoName = shiwakeJishoMeisaiDataRow(rowcount - 1).TorihikiTekiyoName
        headerData.C_ZaiMsShiwakeJishoOutputHeader.AddC_ZaiMsShiwakeJishoOutputHeaderRow(headerRow)

        Return headerData

    End Function

    ''' <summary>明細行データを取得する</summary>
    ''' <param name="menzeiFlag">免税フラグ</param>
    ''' <param name="shiwakeJishoMeisaiDataRow">財務_仕訳台帳明細ビューデータ行</param>
    ''' <returns>仕訳台帳出力用明細行データ</returns>
    Public Function GetMeisaiDs _
    (ByVal menzeiFlag As Boolean, _
     ByVal kazeiKbnData As ZaiKazeiKbnData, _
     ByVal shiwakeJishoMeisaiDataRow() As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow) _
    As VZaiShiwakeJishoMeisaiData

        ' Rows go into a new dataset so that the null settings below leave the source rows
        ' unchanged.
        Dim meisaiData As New VZaiShiwakeJishoMeisaiData

        For Each dataRow As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow In shiwakeJishoMeisaiDataRow
            Dim meisaiRow As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
            meisaiRow = meisaiData.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow()
            ' ItemArray copies column values by position, which works because both rows belong to
            ' the same typed table class.
            meisaiRow.ItemArray = dataRow.ItemArray

            '借方金額
            Dim kariShiire As Boolean = True
            ' Both flags default to True, so if KariKazeiKbn has no master row, the debit tax
            ' columns are kept unless menzeiFlag is set; when several rows match, only the first
            ' one counts.
            Dim kariUrikake As Boolean = True

            Dim kariKazeiKbnRows() As ZaiKazeiKbnData.M_ZaiKazeiKbnRow
            kariKazeiKbnRows = _
               CType _
               (kazeiKbnData.M_ZaiKazeiKbn.Select _
                (String.Format("JimushoID = '{0}' AND NaibuID = {1} AND KazeiKbn = {2}", Me.jimushoID, Me.naibuID, dataRow.KariKazeiKbn)), _
                 ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
            If 0 < kariKazeiKbnRows.Length Then
                kariShiire = kariKazeiKbnRows(0).KazeiYukoKbn
                kariUrikake = kariKazeiKbnRows(0).SeikyuYukoKbn
            End If

            ' Example: with menzeiFlag False and a master row where KazeiYukoKbn is False and
            ' SeikyuYukoKbn is True, the input kbn, rate kbn and rate name are cleared, while
            ' KariKazeiKbn and KariSeikyuKbnName stay.
            If menzeiFlag = True OrElse Not kariShiire Then
                meisaiRow.SetKariInputKbnNull()
                meisaiRow.SetKariZeiritsuKbnNull()
                meisaiRow.SetKariZeiritsuNameNull()
            End If
            ' The tax category code itself is cleared only when the client is exempt, not when the
            ' master flags are False.
            If menzeiFlag = True Then
                meisaiRow.SetKariKazeiKbnNull()
            End If
            If menzeiFlag = True OrElse Not kariUrikake Then
                meisaiRow.SetKariSeikyuKbnNameNull()
            End If

            '貸方金額
            Dim kashiShiire As Boolean = True
            Dim kashiUrikake As Boolean = True

            ' The same lookup and clearing rules are applied to the credit side, keyed by
            ' KashiKazeiKbn.
            Dim kashiKazeiKbnRows() As ZaiKazeiKbnData.M_ZaiKazeiKbnRow
            kashiKazeiKbnRows = _
               CType _
               (kazeiKbnData.M_ZaiKazeiKbn.Select _
                (String.Format("JimushoID = '{0}' AND NaibuID = {1} AND KazeiKbn = {2}", Me.jimushoID, Me.naibuID, dataRow.KashiKazeiKbn)), _
                 ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
            If 0 < kashiKazeiKbnRows.Length Then
                kashiShiire = kashiKazeiKbnRows(0).KazeiYukoKbn
                kashiUrikake = kashiKazeiKbnRows(0).SeikyuYukoKbn
            End If

            If menzeiFlag = True OrElse Not kashiShiire Then
                meisaiRow.SetKashiInputKbnNull()
                meisaiRow.SetKashiZeiritsuKbnNull()
                meisaiRow.SetKashiZeiritsuNameNull()
            End If
            If menzeiFlag = True Then
                meisaiRow.SetKashiKazeiKbnNull()
            End If
            If menzeiFlag = True OrElse Not kashiUrikake Then
                meisaiRow.SetKashiSeikyuKbnNameNull()
            End If

            meisaiData.V_ZaiShiwakeJishoMeisai.AddV_ZaiShiwakeJishoMeisaiRow(meisaiRow)
        Next

        Return meisaiData

    End Function

    ''' <summary>合計行データを取得する</summary>
    ''' <param name="shiwakeJishoMeisaiDataRow">財務_仕訳台帳明細ビューデータ行</param>
    ''' <returns>仕訳台帳出力用合計行データ</returns>
    Public Function GetGokeiDs(ByVal shiwakeJishoMeisaiDataRow() As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow) _
    As CZaiMsShiwakeJishoOutputGokeiData
        '行数取得
        Dim rowCount As Integer = shiwakeJishoMeisaiDataRow.Length

        '合計行データ作成
        Dim gokeiData As New CZaiMsShiwakeJishoOutputGokeiData
        ' Control-break totals: beforeKey holds the code of the group being summed, and
        ' gokeiKingaku holds its running total.
        Dim beforeKey As String
        Dim gokeiKingaku As Decimal

        Dim gokeiRow As CZaiMsShiwakeJishoOutputGokeiData.C_ZaiMsShiwakeJishoOutputGokeiRow = gokeiData.C_ZaiMsShiwakeJishoOutputGokei.NewC_ZaiMsShiwakeJishoOutputGokeiRow()
        ' Seeding beforeKey with the first code sends row 0 into the Else branch, so the first
        ' group starts at 0 plus its own Kingaku.
        beforeKey = shiwakeJishoMeisaiDataRow(0).JishoCode
        gokeiKingaku = 0

        ' A group is written only when the code changes, so the last group is written after the
        ' loop. Example: A 100, A 50, B 30 gives a row A 150 when B appears, and a row B 30 after
        ' the loop.
        For i As Integer = 0 To rowCount - 1
            If Not beforeKey.Equals(shiwakeJishoMeisaiDataRow(i).JishoCode) Then
                '仕訳コード ⇒ セット
                gokeiRow.JishoCode = beforeKey
                '③合計金額 ⇒ セット
                gokeiRow.GokeiKingaku = gokeiKingaku

                '合計行データ ⇒ 追加
                gokeiData.C_ZaiMsShiwakeJishoOutputGokei.AddC_ZaiMsShiwakeJishoOutputGokeiRow(gokeiRow)
                ' A fresh row is needed because the previous one now belongs to the table and
                ' cannot be added again.
                gokeiRow = gokeiData.C_ZaiMsShiwakeJishoOutputGokei.NewC_ZaiMsShiwakeJishoOutputGokeiRow()

                '一旦格納
                beforeKey = shiwakeJishoMeisaiDataRow(i).JishoCode
                ' The new group starts from this row's amount rather than 0, since this row is its
                ' first member.
                gokeiKingaku = shiwakeJishoMeisaiDataRow(i).Kingaku
            Else
                '③合計金額にセット
                gokeiKingaku = gokeiKingaku + shiwakeJishoMeisaiDataRow(i).Kingaku
            End If
        Next

        '仕訳コード ⇒ セット
        gokeiRow.JishoCode = beforeKey
        '③合計金額 ⇒ セット
        gokeiRow.GokeiKingaku = gokeiKingaku

        '合計行データ ⇒ 追加
        gokeiData.C_ZaiMsShiwakeJishoOutputGokei.AddC_ZaiMsShiwakeJishoOutputGokeiRow(gokeiRow)

        Return gokeiData
    End Function

End Class
