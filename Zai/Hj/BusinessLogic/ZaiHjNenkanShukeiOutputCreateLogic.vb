' Builds the data for an annual summary report: journal amounts for a chosen range of account and
' sub-account codes, laid out as a grid of 31 day rows by 12 period columns, with a total per day
' row and a separate grand-total row. CreateReportData loads the client's master tables and turns
' the requested period count into a date range through the month-count table. It then fetches the
' journal lines in that range, signs each debit and credit side by its account's settings, and
' adds the result into the cell for the slip's day and period. IsCodeRange is the filter applied
' to every debit and credit side, and to the consumption-tax accounts when tax is added in. The
' result carries a header table, the day grid and the total row, or only OutputDataFlg set to
' False when no journal line is found.
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Zai.Hj.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

''----------------------------------------------------------------------
''機能：財務管理システム/補助金/年間集計
''　　　年間集計(出力データ作成)ロジッククラス
''作成：2010/04/24
''----------------------------------------------------------------------
Public Class ZaiHjNenkanShukeiOutputCreateLogic
    Inherits BusinessLogicBase

    ''本決算
    Private Const HonKessan As Integer = 13

    ''月数基本データテーブル
    Private m_TsukisuData As CZaiTsukisuData = New CZaiTsukisuData()
    ''' <summary>
    ''' Used only to map each slip date to its period number when placing amounts into the grid; the
    ''' period table and the fiscal years come from the local tsukisuCalcLogic in CreateReportData
    ''' instead.
    ''' </summary>
    Private m_TsukisuCalcLogic As ZaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic()
    Private m_TsukisuCount As Integer = Nothing
    ''' <summary>
    ''' Runs the assembled journal query; CreateReportData passes it the SQL text together with the
    ''' start date and the day after the end date.
    ''' </summary>
    Private m_ShukeiDac As ZaiHjNenkanShukeiOutputDac = New ZaiHjNenkanShukeiOutputDac()
    ''------------------------------------------------------------------
    ''機能：年間集計票印刷を行う。
    ''引数：userContext UserContextDataオブジェクト
    ''　　: nenkanShukeiInputData　年間集計入力データ
    ''戻値：年間集計出力結果データセット
    ''------------------------------------------------------------------
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal nenkanShukeiInputData As ZaiHjNenkanShukeiInputData) As ZaiHjNenkanShukeiOutputResultData

        Dim nenkanShukeiOutputResultData As New ZaiHjNenkanShukeiOutputResultData
        Dim dacOutputStyle As New ZaiOutputStyleDac
        Dim outputStyleDs As ZaiOutputStyleData

        ' Output style settings for this office and client are attached to the result object
        ' first, so they travel with both the full result and the no-data result.
        outputStyleDs = CType(dacOutputStyle.SelectInfo( _
                                userContext.JimushoID, _
                                userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
        With nenkanShukeiOutputResultData
            .OutputStyleDs = outputStyleDs
        End With

        '課税区分取得
        Dim zaiKazeiKbnData As New ZaiKazeiKbnData
        Dim zaiKazeiDac As New ZaiKazeiKbnDac
        ''DS取得
        zaiKazeiKbnData = CType(zaiKazeiDac.SelectInfo( _
                                userContext.JimushoID, _
                                userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiKazeiKbnData)

        '甲号該当を取得 
        Dim cmmKomonsakiDs As New CmmKomonsakiInfoData
        Dim cmmKomonsakiDac As New CmmKomonsakiInfoDac
        cmmKomonsakiDs = CType( _
                                 cmmKomonsakiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), _
                                 CmmKomonsakiInfoData)

        '#932 2012/04/27 ADD　START　課税事業者フラグを取得
        '課税事業者フラグ取得
        Dim cmmKomonsakiEarlyShohizeiInfoDs As CmmKomonsakiEarlyShohizeiInfoData
        Dim cmmKomonsakiEarlyShohizeiInfoLogic As New ZaiFwKomonsakiEarlyShohizeiInfoLogic
        cmmKomonsakiEarlyShohizeiInfoDs = cmmKomonsakiEarlyShohizeiInfoLogic.GetKomonsakiEarlyShohizeiInfoData(userContext)
        '#932 2012/04/27 ADD　END

        '財務管理基本情報テーブルデータセット　e.t.c
        Dim zaiBasicDs As New ZaiBasicInfoData
        Dim zaiBasicDac As New ZaiBasicInfoDac
        ' Row 0 of the basic information is read later for DirectDebitKbn and
        ' ShiwakeInputKaishiTsuki, so the code expects at least one row here.
        zaiBasicDs = CType( _
                        zaiBasicDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), _
                        ZaiBasicInfoData)

        '12年度の場合の事業年度確認
        Dim blueShimebiMonth As Integer
        Dim blueShimebiDay As Integer
        Dim blueShimebi As String
        Dim shukeiFromDate As Date
        Dim shukeiFromDateData As Date

        Dim inputShimebiDate As Date

        Dim jigyoNendoData() As ZaiFw6JigyoNendoData
        Dim jigyoNendoDay As Integer
        Dim jigyoNendoMonth As Integer
        Dim jigyoNendoDateGuengo As Integer
        Dim jigyoNendoIndex As Integer

        'タッチのインデックス
        Dim idx As Integer


        ''年間集計ヘッダ情報データテーブル
        Dim cNenkanShukeiHeaderData As CZaiNenkanShukeiHeaderData
        ''年間集計明細情報データテーブル
        Dim cNenkanShukeiMeisaiData As CZaiNenkanShukeiMeisaiData

        '税率テーブルデータセット
        Dim zaiZeiritsuDac As New ZaiZeiritsuDac
        Dim zaiZeiritsuData As ZaiZeiritsuData = CType( _
                        zaiZeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), _
                        ZaiZeiritsuData)

        '勘定科目(事業者)テーブルデータセット　e.t.c
        Dim zaiKanjoKamokuData As New ZaiKanjoKamokuData
        Dim zaiKanjoKamokuDac As New ZaiKanjoKamokuDac
        ' The account table serves two purposes: finding the tax receivable and tax payable
        ' accounts, and looking up each journal side's sign settings by KamokuNaibuID.
        zaiKanjoKamokuData = CType( _
                        zaiKanjoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), _
                        ZaiKanjoKamokuData)

        '補助科目テーブルデータセット　e.t.c
        Dim zaiHojoKamokuData As New ZaiHojoKamokuData
        Dim zaiHojoKamokuDac As New ZaiHojoKamokuDac
        zaiHojoKamokuData = CType( _
                        zaiHojoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), _
                        ZaiHojoKamokuData)

        '#932 2012/05/10 MOD　START　消費税の計上
        '預り消費税 仮受消費税取得用DS使用 
        '仮払消費税 仮払消費税取得用DS使用
        '「両建対応廃止のため仮受・仮払に統一
        Dim zaiYosoShikibetsu As ZaiYosoShikibetsuData
        Dim zaiYosoShikibetsuBL As New ZaiFwYosoShikibetsuLogic
        ' Element identifiers are used only to locate the tax receivable and tax payable accounts
        ' for the tax step in the slip loop.
        zaiYosoShikibetsu = zaiYosoShikibetsuBL.SelectInfoYosoShikibetsuData(userContext)

        Dim yosoShikibetsuRows() As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow
        Dim kanjoKamokuRows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        Dim kariukeShohizeiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
        Dim karibaraiShohizeiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
        ' These rows stay Nothing when no element row or account matches the tax receivable or tax
        ' payable identifiers. They are read below, when set, whenever DirectDebitKbn is "1".
        yosoShikibetsuRows = CType(zaiYosoShikibetsu.M_ZaiYosoShikibetsu.Select("KamokuKbn = '0' AND YosoShikibetsuID = 'KariukeShohizei'"), _
                                ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())

        ' Only the first matching element row and the first account carrying its YosoKbn are
        ' taken; any further accounts sharing that YosoKbn are ignored.
        If 0 < yosoShikibetsuRows.Length Then
            kanjoKamokuRows = CType(zaiKanjoKamokuData.M_ZaiKanjoKamoku.Select("YosoKbn='" & yosoShikibetsuRows(0).YosoKbn & "'"), _
                                ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            If 0 < kanjoKamokuRows.Length Then
                kariukeShohizeiKamokuRow = kanjoKamokuRows(0)
            End If
        End If
        yosoShikibetsuRows = CType(zaiYosoShikibetsu.M_ZaiYosoShikibetsu.Select("KamokuKbn = '0' AND YosoShikibetsuID = 'KaribaraiShohizei'"), _
                                ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())
        If 0 < yosoShikibetsuRows.Length Then
            kanjoKamokuRows = CType(zaiKanjoKamokuData.M_ZaiKanjoKamoku.Select("YosoKbn='" & yosoShikibetsuRows(0).YosoKbn & "'"), _
                                ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            If 0 < kanjoKamokuRows.Length Then
                karibaraiShohizeiKamokuRow = kanjoKamokuRows(0)
            End If
        End If
        '#932 2012/05/10 MOD　END

        '月数単価テーブルセットアップ処理
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        ' m_TsukisuData is replaced with the period rows for the requested term (KiKbn); the rest
        ' of the method reads this table both through Select and by row position.
        m_TsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext, nenkanShukeiInputData.KiKbn)

        '出力項目を算出
        Dim i As Integer
        Dim maxTsukisu As Integer
        Dim minTsukisu As Integer
        Dim tsukiType As Integer
        Dim fromDate As Date
        Dim toDate As Date


        Dim strTsukiType As String
        Dim strFromDate As String
        Dim strToDate As String

        Dim sqlStrTsuki As String
        Dim sqlStrDate As String

        Dim shukeiData As VZaiShiwakeDenpyoData
        strTsukiType = nenkanShukeiInputData.Tsukisu.ToString
        ' Selects every valid period of the term up to the requested one, e.g. a request of 6
        ' takes periods 1 to 6.
        sqlStrTsuki = "Tsukisu <= " & strTsukiType & " and Kikbn = " & nenkanShukeiInputData.KiKbn & " and Yukokbn = True"

        Dim w_dvTsuki As DataView = m_TsukisuData.C_ZaiTsukisu.DefaultView
        Dim wTsukiData() As CZaiTsukisuData.C_ZaiTsukisuRow

        wTsukiData = CType(m_TsukisuData.C_ZaiTsukisu.Select(sqlStrTsuki, "Tsukisu"), CZaiTsukisuData.C_ZaiTsukisuRow())

        ' When no period qualifies, the method skips all work and returns Nothing rather than a
        ' result with OutputDataFlg False.
        If wTsukiData.Length > 0 Then
            ' Starting the minimum at 13 and the maximum at 0 lets the first row set both;
            ' fromDate ends as KikanFrom of the lowest period and toDate as KikanTo of the
            ' highest, e.g. the start of period 1 to the end of period 6.
            minTsukisu = HonKessan
            maxTsukisu = 0
            For i = 0 To wTsukiData.Length - 1
                If minTsukisu > wTsukiData(i).Tsukisu Then
                    minTsukisu = wTsukiData(i).Tsukisu
                    fromDate = wTsukiData(i).KikanFrom
                End If
                If maxTsukisu < wTsukiData(i).Tsukisu Then
                    maxTsukisu = wTsukiData(i).Tsukisu
                    toDate = wTsukiData(i).KikanTo
                End If
            Next
            '抽出条件作成
            sqlStrDate = String.Empty
            ' Takes slips with DeleteKbn 0 for this office and client dated from fromDate up to,
            ' but not including, the day after toDate, so slips on the last day are included
            ' whatever their time part.
            sqlStrDate = "SELECT * FROM V_ZaiShiwakeDenpyoOutput " _
                       & "WHERE " _
                       & "DeleteKbn = 0 AND " _
                       & "JimushoID = '" & Replace(userContext.JimushoID, "'", "''") & "' AND " _
                       & "NaibuID = '" & userContext.Komonsaki.NaibuID & "' AND " _
                       & "@denpyoHanniFrom <= DenpyoDate AND " _
                       & "DenpyoDate < @denpyoHanniTo "

            ' Outside the closing period, KessanShiwakeKbn 0 keeps KessanKbn 0 and 1,
            ' KessanShiwakeKbn 1 keeps only 0, and any other value adds no filter; for the closing
            ' period (13) no KessanKbn filter is added.
            If nenkanShukeiInputData.Tsukisu <> HonKessan Then
                If nenkanShukeiInputData.KessanShiwakeKbn = 0 Then
                    sqlStrDate &= "AND (KessanKbn = '0' OR KessanKbn = '1')"
                ElseIf nenkanShukeiInputData.KessanShiwakeKbn = 1 Then
                    sqlStrDate &= "AND KessanKbn = '0' "
                End If
            End If

            '集計データを取得
            shukeiData = CType(m_ShukeiDac.ShiwakeDenpyoCreate(sqlStrDate, fromDate, toDate.AddDays(1)), VZaiShiwakeDenpyoData)

            'タッチの対象事業年度を設定する
            jigyoNendoData = tsukisuCalcLogic.GetJigyoNendo(userContext)
            ' If no fiscal-year entry matches KiKbn, the first entry is used; if several match,
            ' the last one found wins.
            jigyoNendoIndex = 0
            For i = 0 To jigyoNendoData.Length - 1
                If jigyoNendoData(i).KiKbn = nenkanShukeiInputData.KiKbn Then
                    jigyoNendoIndex = i
                End If
            Next


            Dim wJapaneseEra As New JapaneseEra
            'ヘッダ情報DS作成
            Dim dUtil As New DateUtil
            ' The view is sorted, but the loop below uses only its row count and reads the table
            ' rows by position.
            w_dvTsuki.Sort = "Tsukisu"

            cNenkanShukeiHeaderData = New CZaiNenkanShukeiHeaderData

            Dim wHeaderRow As CZaiNenkanShukeiHeaderData.C_ZaiNenkanShukeiHeaderRow
            wHeaderRow = cNenkanShukeiHeaderData.C_ZaiNenkanShukeiHeader.NewC_ZaiNenkanShukeiHeaderRow()

            wHeaderRow.KomonsakiID = userContext.Komonsaki.KomonsakiID
            '2005.02.01 ADD S
            wHeaderRow.KomonsakiName = userContext.Komonsaki.Name
            '2005.02.01 ADD E
            wHeaderRow.Title = nenkanShukeiInputData.Title
            ' The start and end of the chosen fiscal year go into the header as Japanese era,
            ' year, month and day.
            wJapaneseEra = dUtil.ToJapaneseEra(jigyoNendoData(jigyoNendoIndex).FromJigyoNendo)
            wHeaderRow.FromJigyoNendoGengo = wJapaneseEra.Era
            wHeaderRow.FromJigyoNendoYear = wJapaneseEra.Year
            wHeaderRow.FromJigyoNendoMonth = wJapaneseEra.Month
            wHeaderRow.FromJigyoNendoDay = wJapaneseEra.Day

            wJapaneseEra = dUtil.ToJapaneseEra(jigyoNendoData(jigyoNendoIndex).ToJigyoNendo)
            wHeaderRow.ToJigyoNendoGengo = wJapaneseEra.Era
            wHeaderRow.ToJigyoNendoYear = wJapaneseEra.Year
            wHeaderRow.ToJigyoNendoMonth = wJapaneseEra.Month
            wHeaderRow.ToJigyoNendoDay = wJapaneseEra.Day
            For i = 0 To w_dvTsuki.Count - 1
                ' The first period row whose Tsukisu equals the request supplies the as-of era,
                ' year and month from its KikanTo; for the closing period the header's period
                ' number is written as DBNull through NOutputTsukisu.
                If m_TsukisuData.C_ZaiTsukisu(i).Tsukisu = nenkanShukeiInputData.Tsukisu Then
                    wJapaneseEra = dUtil.ToJapaneseEra(m_TsukisuData.C_ZaiTsukisu(i).KikanTo)
                    wHeaderRow.OutputGengo = wJapaneseEra.Era
                    wHeaderRow.OutputNen = wJapaneseEra.Year
                    wHeaderRow.OutputTsuki = wJapaneseEra.Month
                    If nenkanShukeiInputData.Tsukisu <> HonKessan Then
                        wHeaderRow.OutputTsukisu = m_TsukisuData.C_ZaiTsukisu(i).Tsukisu
                    Else
                        wHeaderRow.NOutputTsukisu = DBNull.Value
                    End If

                    Exit For
                End If
            Next

            ' KingakuTanni 0 labels the report in yen and any other value labels it in thousand
            ' yen, while the amounts themselves are scaled further down only when KingakuTanni is
            ' exactly 1.
            If 0 = nenkanShukeiInputData.KingakuTanni Then
                wHeaderRow.Tanni = "円"
            Else
                wHeaderRow.Tanni = "千円"
            End If

            Dim w_Row As CZaiTsukisuData.C_ZaiTsukisuRow()

            ' Column headings 1 to 12 come from the first twelve period rows by position: era and
            ' year from row i-1's KikanTo, the month from the row whose Tsukisu equals i. A period
            ' with YukoKbn False gets null headings.
            For i = 1 To 12
                If m_TsukisuData.C_ZaiTsukisu(i - 1).YukoKbn Then
                    wJapaneseEra = dUtil.ToJapaneseEra(m_TsukisuData.C_ZaiTsukisu(i - 1).KikanTo)
                    wHeaderRow("Era" & i.ToString) = wJapaneseEra.Era
                    wHeaderRow("Nen" & i.ToString) = wJapaneseEra.Year
                    w_Row = CType(m_TsukisuData.C_ZaiTsukisu.Select("Tsukisu = " & i.ToString), CZaiTsukisuData.C_ZaiTsukisuRow())

                    ''月数単価マスタから月を取得
                    wHeaderRow("Tsuki" & i.ToString) = w_Row(0).Tsuki
                Else
                    wHeaderRow("Era" & i.ToString) = DBNull.Value
                    wHeaderRow("Nen" & i.ToString) = DBNull.Value
                    wHeaderRow("Tsuki" & i.ToString) = DBNull.Value
                End If
            Next

            cNenkanShukeiHeaderData.C_ZaiNenkanShukeiHeader.AddC_ZaiNenkanShukeiHeaderRow(wHeaderRow)

            ''***補助金対応　年度集計検索抽出条件***　2009/10/23
            jigyoNendoDateGuengo = userContext.Komonsaki.FromJigyoNendo.Year
            ' The client's fiscal-year start and closing month and day decide where the day grid
            ' starts when term 1 is chosen.
            jigyoNendoMonth = userContext.Komonsaki.FromJigyoNendo.Month
            jigyoNendoDay = userContext.Komonsaki.FromJigyoNendo.Day
            blueShimebiMonth = userContext.Komonsaki.ShimebiMonth
            blueShimebiDay = userContext.Komonsaki.ShimebiDay
            ''基本情報の締日を取得し、抽出範囲日付を設定
            ''12年度を選択した時
            If nenkanShukeiInputData.KiKbn = 1 Then

                ''締日の月 < ブルー期間開始の月
                ''または　(ブルー期間開始の月 = 締日月 かつ 締日 < ブルー期間開始の日)の時
                If blueShimebiMonth < jigyoNendoMonth Then
                    ' The closing date is put in the year after the fiscal-year start when its
                    ' month and day fall before the start's. Example: start 2010/04/01 and closing
                    ' 3/20 gives 3 < 4, so the year becomes 2011 and blueShimebi reads 2011/3/20.
                    jigyoNendoDateGuengo = jigyoNendoDateGuengo + 1
                Else
                    If (jigyoNendoMonth = blueShimebiMonth) AndAlso (blueShimebiDay < jigyoNendoDay) Then
                        jigyoNendoDateGuengo = jigyoNendoDateGuengo + 1
                    End If
                End If
                blueShimebi = jigyoNendoDateGuengo & "/" _
                            & blueShimebiMonth & "/" _
                            & blueShimebiDay

                ' The year/month/day text is converted with the current culture, and a closing day
                ' that does not exist in that month makes the conversion throw.
                inputShimebiDate = CType(blueShimebi, Date)
                ' Moving back to the 1st and forward one month gives the first day of the
                ' following month: 2011/3/20 becomes 2011/3/1 and then 2011/4/1.
                shukeiFromDateData = inputShimebiDate.AddDays(-inputShimebiDate.Day + 1).AddMonths(1)
                ''締日の次の日を取得する
                If inputShimebiDate <> shukeiFromDateData.AddDays(-1) Then
                    ' A closing date that is not the month's last day starts the grid on the next
                    ' day (2011/3/21). When it is the last day, the next day is the first of the
                    ' following month, which the other branch sets directly.
                    shukeiFromDate = inputShimebiDate.AddDays(1)
                Else
                    '12年度の締日の翌月の月初の場合
                    shukeiFromDate = shukeiFromDateData
                End If

            Else
                '12年度以外を選択した時
                shukeiFromDate = fromDate
            End If


            'nenkanShukeiInputData.Tsukisuの数分ページ数分ページが必要なのでループを回す
            '現在は単純に全部ページを計上している
            Dim cNenkanShukeiMeisaiData1 As New CZaiNenkanShukeiMeisaiData
            ' The grid always has 31 rows. Row Renban i shows day shukeiFromDate.Day - 1 + i,
            ' wrapped past 31: with a start day of 21, rows 1 to 11 are days 21 to 31 and rows 12
            ' to 31 are days 1 to 20. Each day number appears once, so the later Select by Day
            ' finds exactly one row.
            For i = 1 To 31
                Dim wMeisaiRow As CZaiNenkanShukeiMeisaiData.C_ZaiNenkanShukeiMeisaiRow
                wMeisaiRow = cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai.NewC_ZaiNenkanShukeiMeisaiRow()

                Dim dayh As Integer = shukeiFromDate.Day - 1 + i
                If dayh > 31 Then
                    dayh = dayh - 31
                End If

                wMeisaiRow.Day = dayh
                wMeisaiRow.Renban = i
                cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai.AddC_ZaiNenkanShukeiMeisaiRow(wMeisaiRow)

            Next
            ' With no journal lines, the result goes back with OutputDataFlg False and without
            ' header or grid tables; the rows built above are discarded.
            If shukeiData.V_ZaiShiwakeDenpyo.Count = 0 Then
                nenkanShukeiOutputResultData.OutputDataFlg = False
                Return nenkanShukeiOutputResultData
            End If

            Dim directDebitFlag As Boolean = False
            If zaiBasicDs.M_ZaiBasicInfo(0).DirectDebitKbn = "1" Then
                directDebitFlag = True
            End If

            Dim dataFlag As Integer = 0
            Dim row As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow

            Dim iKariKamokuNaibuID As Integer
            Dim iKariHojoNaibuID As Integer
            Dim iKashiKamokuNaibuID As Integer
            Dim iKashiHojoNaibuID As Integer

            Dim KariKamokuCode As Integer
            Dim KariHojoCode As String
            Dim KashiKamokuCode As Integer
            Dim KashiHojoCode As String

            Dim iKariKingaku As Decimal
            Dim iKashiKingaku As Decimal

            Dim shukeiKingaku As Decimal

            Dim strKarikashikbn As String
            Dim strTotalSeifuKbn As String
            Dim iSeifu As Integer

            Dim shukeiKariFlag As Boolean
            Dim shukeiKashiFlag As Boolean

            For idx = 0 To shukeiData.V_ZaiShiwakeDenpyo.Count - 1
                row = CType(shukeiData.V_ZaiShiwakeDenpyo(idx), VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow)

                iKariKamokuNaibuID = row.KariKamokuNaibuID
                iKariHojoNaibuID = row.KariHojoNaibuID
                iKashiKamokuNaibuID = row.KashiKamokuNaibuID
                iKashiHojoNaibuID = row.KashiHojoNaibuID

                KariKamokuCode = 0
                KashiKamokuCode = 0
                KariHojoCode = String.Empty
                KashiHojoCode = String.Empty
                iKariKingaku = Nothing
                iKashiKingaku = Nothing
                shukeiKariFlag = False
                shukeiKashiFlag = False
                shukeiKingaku = Nothing

                KariKamokuCode = row.KariKamokuCode
                KariHojoCode = row.KariHojoCode
                KashiKamokuCode = row.KashiKamokuCode
                KashiHojoCode = row.KashiHojoCode

                ' Each side is tested on its own, so a slip counts its debit side, its credit
                ' side, both or neither, depending on which account codes fall in the requested
                ' range.
                shukeiKariFlag = IsCodeRange(KariKamokuCode, KariHojoCode, _
                                             row.KariHojoShiyoKbn, nenkanShukeiInputData)
                shukeiKashiFlag = IsCodeRange(KashiKamokuCode, KashiHojoCode, _
                                             row.KashiHojoShiyoKbn, nenkanShukeiInputData)

                '###BG0007 2005.01.18 MOD-S
                If shukeiKariFlag = True Then
                    ''---集計する場合
                    kanjoKamokuRows = CType(zaiKanjoKamokuData.M_ZaiKanjoKamoku.Select("KamokuNaibuID = " & iKariKamokuNaibuID.ToString), _
                                        ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

                    ' The account is found by KamokuNaibuID and its first row is used;
                    ' KariKashiKbn "0" marks a debit-normal account. TotalSeifuKbn P gives +1 and
                    ' M gives -1; any other value leaves iSeifu as set by an earlier side or slip,
                    ' which is 0 before the first.
                    strKarikashikbn = kanjoKamokuRows(0).KariKashiKbn
                    strTotalSeifuKbn = kanjoKamokuRows(0).TotalSeifuKbn
                    Select Case strTotalSeifuKbn
                        Case "P"
                            iSeifu = 1
                        Case "M"
                            iSeifu = -1
                    End Select

                    iKariKingaku = row.OutputKariKingaku
                    ' A debit-normal account keeps the debit amount times iSeifu and other
                    ' accounts negate it: with P, a debit of 1000 counts +1000 on a debit-normal
                    ' account and -1000 on a credit-normal one.
                    If strKarikashikbn.Equals("0") Then
                        iKariKingaku = iKariKingaku * iSeifu
                    Else
                        iKariKingaku = iKariKingaku * (-1 * iSeifu)
                    End If
                End If

                If shukeiKashiFlag = True Then
                    '集計する場合
                    kanjoKamokuRows = CType(zaiKanjoKamokuData.M_ZaiKanjoKamoku.Select("KamokuNaibuID = " & iKashiKamokuNaibuID.ToString), _
                                        ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

                    strKarikashikbn = kanjoKamokuRows(0).KariKashiKbn
                    strTotalSeifuKbn = kanjoKamokuRows(0).TotalSeifuKbn
                    Select Case strTotalSeifuKbn
                        Case "P"
                            iSeifu = 1
                        Case "M"
                            iSeifu = -1
                    End Select

                    iKashiKingaku = row.OutputKashiKingaku
                    ' Credit amounts follow the opposite rule: with P, a credit of 500 counts -500
                    ' on a debit-normal account and +500 on a credit-normal one.
                    If strKarikashikbn.Equals("0") Then
                        iKashiKingaku = iKashiKingaku * (-1 * iSeifu)

                    Else
                        iKashiKingaku = iKashiKingaku * iSeifu
                    End If
                End If

                '###BG0007 2005.01.18 MOD-E
                '#932 2012/05/10 MOD　START　消費税の計上
                If row.IsMenzei = False Then
                    'ダイレクト振込の場合
                    If zaiBasicDs.M_ZaiBasicInfo(0).DirectDebitKbn = "1" Then
                        ' Tax is added only for slips that are not exempt, only when
                        ' DirectDebitKbn is "1", and only when the tax account itself falls in the
                        ' code range, tested with a blank sub-account code. Both sides' tax parts
                        ' follow the same side rule as ordinary amounts, but use the tax account's
                        ' settings, and here any TotalSeifuKbn other than P counts as -1.
                        If kariukeShohizeiKamokuRow IsNot Nothing AndAlso IsCodeRange(kariukeShohizeiKamokuRow.KamokuCode, String.Empty, kariukeShohizeiKamokuRow.HojoShiyoKbn, nenkanShukeiInputData) Then
                            iSeifu = If(kariukeShohizeiKamokuRow.TotalSeifuKbn.Equals("P"), 1, -1)
                            If kariukeShohizeiKamokuRow.KariKashiKbn.Equals("0") Then
                                iKariKingaku = iKariKingaku + (row.KariKariUkeShohizei * iSeifu)
                                iKashiKingaku = iKashiKingaku + (row.KashiKariUkeShohizei * -1 * iSeifu)
                            Else
                                iKariKingaku = iKariKingaku + (row.KariKariUkeShohizei * -1 * iSeifu)
                                iKashiKingaku = iKashiKingaku + (row.KashiKariUkeShohizei * iSeifu)
                            End If
                        End If
                        If karibaraiShohizeiKamokuRow IsNot Nothing AndAlso IsCodeRange(karibaraiShohizeiKamokuRow.KamokuCode, String.Empty, karibaraiShohizeiKamokuRow.HojoShiyoKbn, nenkanShukeiInputData) Then
                            iSeifu = If(karibaraiShohizeiKamokuRow.TotalSeifuKbn.Equals("P"), 1, -1)
                            If karibaraiShohizeiKamokuRow.KariKashiKbn.Equals("0") Then
                                iKariKingaku = iKariKingaku + (row.KariKariBaraiShohizei * iSeifu)
                                iKashiKingaku = iKashiKingaku + (row.KashiKariBaraiShohizei * -1 * iSeifu)
                            Else
                                iKariKingaku = iKariKingaku + (row.KariKariBaraiShohizei * -1 * iSeifu)
                                iKashiKingaku = iKashiKingaku + (row.KashiKariBaraiShohizei * iSeifu)
                            End If
                        End If

                        ' A side whose own account was out of range is still summed when tax made
                        ' its amount non-zero, so a slip can contribute only its tax portion.
                        If Not (iKariKingaku = 0) Then
                            shukeiKariFlag = True
                        End If

                        If Not (iKashiKingaku = 0) Then
                            shukeiKashiFlag = True
                        End If
                    End If
                End If
                '#932 2012/05/10 MOD　END

                If shukeiKariFlag = True Then
                    ' shukeiKingaku starts at 0 for each slip and receives only the sides flagged
                    ' for inclusion.
                    shukeiKingaku = shukeiKingaku + iKariKingaku
                End If

                If shukeiKashiFlag = True Then
                    shukeiKingaku = shukeiKingaku + iKashiKingaku
                End If
                Dim blueDenpyoOfDay As Integer
                Dim blueDenpyoOfTukisu As Integer
                Dim drDenpyoData() As CZaiNenkanShukeiMeisaiData.C_ZaiNenkanShukeiMeisaiRow
                blueDenpyoOfDay = row.DenpyoDate.Day
                ' The slip's day of month picks the grid row and its period number picks the
                ' Shukei column; DataRow lookup by column name ignores the case difference between
                ' "shukei" and "Shukei".
                blueDenpyoOfTukisu = m_TsukisuCalcLogic.ConvertNengetsuToTsukisuDBLess(userContext, row.DenpyoDate, zaiBasicDs.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
                drDenpyoData = CType(cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai.Select("Day = " & blueDenpyoOfDay.ToString), CZaiNenkanShukeiMeisaiData.C_ZaiNenkanShukeiMeisaiRow())
                ' dataFlag counts every slip visited, including those that added 0, so once the
                ' empty check above has passed it is at least 1.
                dataFlag = dataFlag + 1
                ' The cell's earlier value goes through NullReplace.NDec before this slip's amount
                ' is added, so each cell accumulates every slip with that day and period.
                drDenpyoData(0)("shukei" & blueDenpyoOfTukisu) = NullReplace.NDec(drDenpyoData(0)("Shukei" & blueDenpyoOfTukisu)) + shukeiKingaku
            Next
            If dataFlag <= 0 Then
                nenkanShukeiOutputResultData.OutputDataFlg = False
                Return nenkanShukeiOutputResultData
            End If

            Dim rowGokei As Decimal = Nothing
            For idx = 0 To cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai.Count - 1
                rowGokei = Nothing
                ' Each day row's Gokei adds Shukei1 through Shukei(n-3), where n is the table's
                ' column count; for example, a table of 15 columns gives Shukei1 to Shukei12.
                For i = 0 To (CType(cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai, DataTable).Columns.Count - 4)
                    rowGokei = rowGokei + NullReplace.NDec(cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai(idx)("Shukei" & (i + 1).ToString))
                Next
                cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai(idx)("Gokei") = rowGokei
            Next
            Dim cNenkanShukeiMeisaiData2 As New CZaiNenkanShukeiMeisaiData
            Dim wMeisaiGokeiRow As CZaiNenkanShukeiMeisaiData.C_ZaiNenkanShukeiMeisaiRow
            ' The total row goes into its own table, with Day null and Renban 1, so it never
            ' matches a day lookup in the grid.
            wMeisaiGokeiRow = cNenkanShukeiMeisaiData2.C_ZaiNenkanShukeiMeisai.NewC_ZaiNenkanShukeiMeisaiRow()
            wMeisaiGokeiRow.NDay = DBNull.Value
            wMeisaiGokeiRow.Renban = 1

            Dim ii As Integer
            Dim iBango As Integer
            Dim iGokei As Decimal
            ' Each of the 12 period totals adds that column over all 31 day rows, addressed by
            ' index 0 to 30.
            For ii = 0 To 11
                iGokei = Nothing
                For iBango = 0 To 30
                    iGokei = iGokei + NullReplace.NDec(cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai(iBango)(("Shukei" & CType((ii + 1), String))))
                Next
                wMeisaiGokeiRow("Shukei" & (ii + 1).ToString) = iGokei
            Next

            '全ての月の合計
            iGokei = Nothing
            ' The grand total adds the day rows' Gokei values, which already hold each day's sum
            ' across the periods.
            For ii = 0 To 30
                iGokei = iGokei + NullReplace.NDec(cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai(ii)("Gokei"))
            Next
            wMeisaiGokeiRow("Gokei") = iGokei

            cNenkanShukeiMeisaiData2.C_ZaiNenkanShukeiMeisai.AddC_ZaiNenkanShukeiMeisaiRow(wMeisaiGokeiRow)

            ''千円単位指定である場合の処理を追加　　千円単位で表示、計上
            If nenkanShukeiInputData.KingakuTanni = 1 Then
                ' Scaling to thousands happens after every total has been taken in yen. Each cell
                ' and each total is divided by 1000 and passed to RoundDownAfterPoint with 0
                ' places on its own, so a total can differ from the sum of the scaled cells: three
                ' cells of 600 yen and their total of 1800 are each scaled separately.
                Dim remainder As Decimal
                Dim shuekiOfDay As Decimal
                For i = 0 To cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai.Count - 1
                    For ii = 1 To 12
                        remainder = NullReplace.NDec(cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai(i)(("Shukei" & CType(ii, String))))
                        cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai(i)(("Shukei" & CType(ii, String))) = Math.RoundDownAfterPoint(remainder / 1000, 0)
                    Next
                    shuekiOfDay = NullReplace.NDec(cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai(i)("Gokei"))
                    cNenkanShukeiMeisaiData1.C_ZaiNenkanShukeiMeisai(i)("Gokei") = Math.RoundDownAfterPoint(shuekiOfDay / 1000, 0)
                Next

                Dim shuekiOfTukisu As Decimal
                Dim remainderOfTukisu As Decimal
                For i = 1 To 12
                    remainderOfTukisu = NullReplace.NDec(cNenkanShukeiMeisaiData2.C_ZaiNenkanShukeiMeisai(0)(("Shukei" & CType(i, String))))
                    cNenkanShukeiMeisaiData2.C_ZaiNenkanShukeiMeisai(0)(("Shukei" & CType(i, String))) = Math.RoundDownAfterPoint(remainderOfTukisu / 1000, 0)
                Next
                shuekiOfTukisu = NullReplace.NDec(cNenkanShukeiMeisaiData2.C_ZaiNenkanShukeiMeisai(0)("Gokei"))
                cNenkanShukeiMeisaiData2.C_ZaiNenkanShukeiMeisai(0)("Gokei") = Math.RoundDownAfterPoint(shuekiOfTukisu / 1000, 0)
            End If

            ''途中で終了しないで最後に値を戻す STEP2 2009/02/04
            nenkanShukeiOutputResultData.OutputDataFlg = True

            ' The three tables are attached only on this path; every early return leaves them
            ' unset.
            nenkanShukeiOutputResultData.NenkanShukeiHeaderDs = cNenkanShukeiHeaderData
            nenkanShukeiOutputResultData.NenkanShukeiMeisaiDs = cNenkanShukeiMeisaiData1
            nenkanShukeiOutputResultData.NenkanShukeiGokeiDs = cNenkanShukeiMeisaiData2

            Return nenkanShukeiOutputResultData

        End If

        ' Reached only when the term has no valid period up to the requested count.
        Return Nothing

    End Function

    ''------------------------------------------------------------------
    ''機能：コードの範囲判断を行う
    ''戻値：True: 範囲内
    ''------------------------------------------------------------------
    Private Function IsCodeRange(ByVal kamokuCode As Integer, _
                                 ByVal hojoKamokuCode As String, _
                                 ByVal hojoShiyoKbn As Boolean, _
                                 ByVal nenkanShukeiInputData As ZaiHjNenkanShukeiInputData _
                                 ) As Boolean

        ' True when the account code lies within KamokuCodeFrom to KamokuCodeTo and, for a
        ' boundary account that uses sub-accounts, the sub-account code is on the inner side of
        ' that boundary's limit. Example with range 100/02 to 300/05: account 200 passes with any
        ' sub-account, 100/01 fails, 100/03 and 300/05 pass, and 300/06 fails.
        IsCodeRange = False
        ' The sub-account box pads a typed code with blanks ("1" reads "1   "), the blank sub-account's code is blanks: compared without trailing blanks.
        hojoKamokuCode = hojoKamokuCode.TrimEnd()

        ' The empty branches keep the False result for an account below the lower code or above
        ' the upper code.
        If Not nenkanShukeiInputData.KamokuCodeFrom <= kamokuCode Then
        ElseIf Not kamokuCode <= nenkanShukeiInputData.KamokuCodeTo Then
        Else
            ' Accounts strictly inside the range, and boundary accounts with hojoShiyoKbn False,
            ' pass without any look at sub-account codes.
            If hojoShiyoKbn And _
               ((nenkanShukeiInputData.KamokuCodeFrom = kamokuCode) Or _
                (nenkanShukeiInputData.KamokuCodeTo = kamokuCode)) Then
                ' When the range is a single account, both sub-account limits apply to it
                ' together. String.Compare(...) < 1 means less than or equal under the current
                ' culture, applied to trimmed codes.
                If nenkanShukeiInputData.KamokuCodeFrom = nenkanShukeiInputData.KamokuCodeTo Then
                    ''開始と終了の科目が同じである場合の補助部分の開始と終了による考慮を行う 2009/02/19
                    If ((nenkanShukeiInputData.HojoCodeFrom.Equals(String.Empty) And _
                         nenkanShukeiInputData.HojoCodeTo.Equals(String.Empty)) Or _
                         (String.Compare(nenkanShukeiInputData.HojoCodeFrom.TrimEnd(), hojoKamokuCode) < 1 And _
                          String.Compare(hojoKamokuCode, nenkanShukeiInputData.HojoCodeTo.TrimEnd()) < 1)) Then

                        IsCodeRange = True

                    End If
                Else
                    ' With different lower and upper accounts, the lower sub-account limit applies
                    ' only to the From account and the upper only to the To account; an empty
                    ' limit leaves that side open.
                    If (nenkanShukeiInputData.KamokuCodeFrom = kamokuCode) AndAlso _
                       (nenkanShukeiInputData.HojoCodeFrom.Equals(String.Empty) Or _
                        String.Compare(nenkanShukeiInputData.HojoCodeFrom.TrimEnd(), hojoKamokuCode) < 1) Then

                        IsCodeRange = True

                    End If
                    If (nenkanShukeiInputData.KamokuCodeTo = kamokuCode) AndAlso _
                       (nenkanShukeiInputData.HojoCodeTo.Equals(String.Empty) Or _
                        String.Compare(hojoKamokuCode, nenkanShukeiInputData.HojoCodeTo.TrimEnd()) < 1) Then

                        IsCodeRange = True

                    End If
                End If
            Else
                IsCodeRange = True
            End If
        End If
    End Function

End Class
