' Produces the data for a balance report that shows, for one chosen month of a period, each
' sub-account's movement and balance next to the totals of its account. CreateReportData copies
' its inputs into fields and loads the print style, the balance table and the month table. It then
' calls MakeHeaderData and MakeMeisaiData, which read those fields rather than parameters, so the
' loads must come first. MakeMeisaiData selects and sorts balance rows with the expression from
' MakeFilter and splits them into account-level and sub-account tables. For each sub-account row
' it joins the line's amounts from MakeMeisaiDataRow with the account totals from
' CalculationGokeiData, lets IsNoValue decide whether the line is kept, and scales kept lines to
' thousands when asked. Because inputs and split tables live in instance fields, two overlapping
' calls on one instance would overwrite each other's state.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports System.Text

''' <summary>
''' Builds header and detail data for the monthly account-total report. Inputs are copied into
''' fields and read by every helper. The account and sub-account tables are cleared and then
''' filled by ImportRow on every CreateReportData call, so each call starts from empty tables.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("1.3.0")> _
Public Class ZaiHjShukeiOutputCreateLogic
    Inherits BusinessLogicBase

#Region " 変数定義 "
    ''' <summary>
    ''' Period selector passed to both table loaders, used in the month-row expression of
    ''' MakeHeaderData, and matched against each fiscal-year record's KiKbn.
    ''' </summary>
    Private m_InputKiKbn As Integer
    ''' <summary>
    ''' Month number that picks the column set in every Select Case and sets the upper bound of
    ''' every cumulative loop; it is also concatenated into the month-row Select expression as a
    ''' bare number.
    ''' </summary>
    Private m_InputTsukisu As Integer
    ''' <summary>
    ''' Tested with two separate If statements in CalculationGokeiData and MakeMeisaiDataRow, and
    ''' with If/ElseIf in the cumulative helpers, so for 0 or 1 exactly one column set is read in
    ''' each place.
    ''' </summary>
    Private m_InputKessanShiwakeKbn As Integer
    ''' <summary>
    ''' Read twice with different tests: the header compares it with TaniYen and TaniSenYen, while
    ''' MakeMeisaiData compares it with the literal 1 before dividing by Kingakutani.
    ''' </summary>
    Private m_InputKingakuTanni As Integer
    ''' <summary>
    ''' Read only by IsNoValue, where it chooses between dropping every all-zero line and dropping
    ''' only particular all-zero lines.
    ''' </summary>
    Private m_InputZandakaZeroKbn As Integer
    ''' <summary>
    ''' Read only by MakeFilter; its value picks which filter expression is built, and an unknown
    ''' value throws there.
    ''' </summary>
    Private m_InputKamokuHanni As Integer
    ''' <summary>
    ''' Lower bound of the text range, used only when m_InputKamokuHanni is Hanni; the value is
    ''' placed between single quotes exactly as given.
    ''' </summary>
    Private m_InputKamokuCodeFrom As String = String.Empty
    ''' <summary>
    ''' Upper bound of the same text range, inclusive because the expression uses &lt;=.
    ''' </summary>
    Private m_InputKamokuCodeTo As String = String.Empty
    ''' <summary>
    ''' Replaced on each call by the object the caller passed, so MakeFilter reads the caller's own
    ''' list of codes in row order.
    ''' </summary>
    Private m_InputShiteiKamokuDs As New CZaiShiteiKamokuData
    ''' <summary>
    ''' Replaced by the GetTsukiInfo result on each call; MakeHeaderData selects from it the valid
    ''' row for the chosen period and month.
    ''' </summary>
    Private m_TsukisuData As New CZaiTsukisuData
    ''' <summary>
    ''' Replaced by the combined account and sub-account balance table on each call; MakeMeisaiData
    ''' selects from it with the MakeFilter expression before splitting.
    ''' </summary>
    Private m_ZandakaData As New CZaiKamokuZandakaData
    ''' <summary>
    ''' Account-level rows (empty HojoCode) from the filtered balance table; used only for
    ''' totals.
    ''' </summary>
    Private m_KamokuRowData As New CZaiKamokuZandakaData
    ''' <summary>
    ''' Sub-account rows (non-empty HojoCode); each yields at most one detail line.
    ''' </summary>
    Private m_HojoKamokuRowData As New CZaiKamokuZandakaData
    ''' <summary>
    ''' Decimal divisor for the thousand-yen mode, so each division stays in Decimal before the
    ''' fraction is cut off.
    ''' </summary>
    Private Const Kingakutani As Decimal = 1000

    ''' <summary>
    ''' Totals for one account. A fresh variable of this Structure starts with every field at 0,
    ''' which is what an account with no account-level row reports.
    ''' </summary>
    Private Structure GokeiDataStructure
        ''' <summary>
        ''' Sum, over the matching account-level rows, of the prior-month balance column for the
        ''' chosen month.
        ''' </summary>
        Public ZengetsuZandakaGokei As Decimal
        ''' <summary>
        ''' Sum of the chosen month's debit column; like the credit sum, it is added once per
        ''' matching row.
        ''' </summary>
        Public KarikataHasseiGakuGokei As Decimal
        Public KashikataHasseiGakuGokei As Decimal
        ''' <summary>
        ''' Summed month-end balance; it decides whether TogetsuKoseihiGokei is 0 or 100 and is the
        ''' divisor for each sub-account's month ratio.
        ''' </summary>
        Public TogetsuZandakaGokei As Decimal
        ''' <summary>
        ''' Holds only 0 or 100, never a computed share.
        ''' </summary>
        Public TogetsuKoseihiGokei As Decimal
        ''' <summary>
        ''' Opening balance of the account, the divisor for each sub-account's opening-balance
        ''' ratio.
        ''' </summary>
        Public KishuZandakaGokei As Decimal
        Public KishuKoseihiGokei As Decimal
        ''' <summary>
        ''' Cumulative debit of the account from month 1 to the chosen month, taken from one
        ''' account-level row.
        ''' </summary>
        Public KarikataRuikeiGokei As Decimal
        Public KashikataRuikeiGokei As Decimal
        ''' <summary>
        ''' Difference of the two cumulative totals, with the side subtracted chosen by the row's
        ''' KariKashiKbn.
        ''' </summary>
        Public ZogenGokei As Decimal
    End Structure

#End Region

#Region " 定数定義 "
    ''' <summary>
    ''' Values of m_InputKamokuHanni; MakeFilter throws on any other value.
    ''' </summary>
    Private Const Subete As Integer = 0
    ''' <summary>
    ''' Range mode: KamokuCodeChar between the From and To inputs, with any listed codes removed.
    ''' </summary>
    Private Const Hanni As Integer = 1
    ''' <summary>
    ''' List mode: only the listed codes are selected.
    ''' </summary>
    Private Const Kamoku As Integer = 2

    ''' <summary>
    ''' Values of m_InputKessanShiwakeKbn. Output reads the plain month columns and NoOuput
    ''' reads the KessanNashi columns. With any other value no column is read, and the amounts
    ''' stay 0 without an error.
    ''' </summary>
    Private Const Output As Integer = 0
    Private Const NoOuput As Integer = 1

    ''' <summary>
    ''' Month numbers 1 to 13 accepted for m_InputTsukisu; each has its own set of columns.
    ''' </summary>
    Private Const kagetu1 As Integer = 1
    Private Const kagetu2 As Integer = 2
    Private Const kagetu3 As Integer = 3
    Private Const kagetu4 As Integer = 4
    Private Const kagetu5 As Integer = 5
    Private Const kagetu6 As Integer = 6
    Private Const kagetu7 As Integer = 7
    Private Const kagetu8 As Integer = 8
    Private Const kagetu9 As Integer = 9
    Private Const kagetu10 As Integer = 10
    Private Const kagetu11 As Integer = 11
    Private Const kagetu12 As Integer = 12
    ''' <summary>
    ''' Highest accepted month; month 13 takes Zandaka12 as its prior balance, the same one-column
    ''' step as every other month.
    ''' </summary>
    Private Const kagetu13 As Integer = 13
    ''' <summary>
    ''' Header shows the yen label and amounts are left as computed.
    ''' </summary>
    Private Const TaniYen As Integer = 0
    ''' <summary>
    ''' Header shows the thousand-yen label; its value equals the literal 1 that MakeMeisaiData
    ''' tests before dividing.
    ''' </summary>
    Private Const TaniSenYen As Integer = 1
    ''' <summary>
    ''' Label copied into headerRow.Tanni for the yen unit.
    ''' </summary>
    Private Const Yen As String = "円"
    ''' <summary>
    ''' Label copied into headerRow.Tanni for the thousand-yen unit.
    ''' </summary>
    Private Const SenYen As String = "千円"
    ''' <summary>
    ''' KariKashiKbn values that decide which side is subtracted in the increase/decrease
    ''' column.
    ''' </summary>
    Private Const Karikata As String = "0"
    ''' <summary>
    ''' Credit-side marker; such accounts and sub-accounts show credit minus debit.
    ''' </summary>
    Private Const Kashikata As String = "1"
    ''' <summary>
    ''' Sub-account code that IsNoValue tests separately when zero lines are kept.
    ''' </summary>
    Private Const Sagakugyo As String = "ZZZZZ"

#End Region

    ''' <summary>
    ''' Entry point. Returns print-style, header and detail data. OutputDataFlg tells the caller
    ''' whether any detail line survived the zero check.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, _
                                     ByVal kiKbn As Integer, _
                                     ByVal tsukisu As Integer, _
                                     ByVal kessanShiwakeKbn As Integer, _
                                     ByVal kingakuTanni As Integer, _
                                     ByVal zandakaZeroKbn As Integer, _
                                     ByVal kamokuHanni As Integer, _
                                     ByVal kamokuCodeFrom As String, _
                                     ByVal kamokuCodeTo As String, _
                                     ByVal shiteiKamokuDs As CZaiShiteiKamokuData) As ZaiHjShukeiOutputResultData

        ' Filled step by step: print style, then header, then detail lines, then the data flag.
        Dim resultData As New ZaiHjShukeiOutputResultData

        ' 入力項目
        m_InputKiKbn = kiKbn
        ' Copied first because MakeFilter, the total calculations and the header all read
        ' these fields instead of parameters.
        m_InputTsukisu = tsukisu
        ' Held in a field because four helpers branch on it without receiving it as a parameter.
        m_InputKessanShiwakeKbn = kessanShiwakeKbn
        m_InputKingakuTanni = kingakuTanni
        m_InputZandakaZeroKbn = zandakaZeroKbn
        m_InputKamokuHanni = kamokuHanni
        m_InputKamokuCodeFrom = kamokuCodeFrom
        m_InputKamokuCodeTo = kamokuCodeTo
        ' The stored list is read only by MakeFilter, which runs once per call inside
        ' MakeMeisaiData.
        m_InputShiteiKamokuDs = shiteiKamokuDs

        ' 印刷様式区分の取得
        Dim outputStyleDs As New ZaiOutputStyleDac
        ' The print style is read first and does not depend on the balance data; the fifth
        ' argument passes Output, whose value is 0, and the two omitted optional arguments take
        ' their defaults. DirectCast requires the returned object to be a ZaiOutputStyleData and
        ' throws otherwise.
        resultData.OutputStyleDs = DirectCast( _
            outputStyleDs.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , Output), ZaiOutputStyleData)

        ' 科目残高、月数データの取得
        Dim zandakalogic As New ZaiFw2ZandakaLogic
        ' Both tables must be loaded before the header and detail builders run, since those
        ' read m_ZandakaData and m_TsukisuData.
        m_ZandakaData = zandakalogic.CreateKanjoAndHojoZandakaTableEx(userContext, m_InputKiKbn)
        ' A separate logic object loads month information for the same period as the balance
        ' table, so the header month and the balance columns refer to the same period.
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        ' After this line both shared tables are in place; from here on only the helpers read
        ' them.
        m_TsukisuData = tsukisuLogic.GetTsukiInfo(userContext, m_InputKiKbn)

        ' ヘッダ部印字データの作成
        resultData.ShukeiOutputHeaderDs = MakeHeaderData(userContext)

        ' 明細部印字データの作成
        resultData.ShukeiOutputMeisaiDs = MakeMeisaiData()

        ' データ有無フラグの設定
        If resultData.ShukeiOutputMeisaiDs.C_ZaiShukeiOutputMeisai.Count = 0 Then
            ' False when the filter matched no sub-account, or when every line was dropped as
            ' zero.
            resultData.OutputDataFlg = False
        Else
            ' Set from the detail row count alone; the header row and print style are returned in
            ' both cases, so callers should test this flag before printing lines.
            resultData.OutputDataFlg = True
        End If

        ' Every part of the result is filled by this point; exceptions from the helpers propagate
        ' and no partial result is returned.
        Return resultData

    End Function

    ''' <summary>
    ''' Builds the single header row from the month table, the fiscal-year records and the unit
    ''' input. It needs m_TsukisuData loaded and the input fields set, which CreateReportData does
    ''' before calling it. For period 2 and month 4, the rows are selected with the expression
    ''' "YukoKbn = True AND KiKbn = 2 AND Tsukisu = 4".
    ''' </summary>
    Private Function MakeHeaderData(ByVal userContext As Framework.Data.UserContextData) _
         As CZaiShukeiOutputHeaderData


        ' New header data set whose table receives the one row built below.
        Dim retHeaderData As New CZaiShukeiOutputHeaderData
        ' The row takes the header table's schema but stays detached until every field is set.
        Dim headerRow As CZaiShukeiOutputHeaderData.C_ZaiShukeiOutputHeaderRow = _
            retHeaderData.C_ZaiShukeiOutputHeader.NewC_ZaiShukeiOutputHeaderRow

        ' One DateUtil serves all three era conversions in this method.
        Dim dateutil As New DateUtil

        ' 選択した月の終了年月日
        Dim rows() As CZaiTsukisuData.C_ZaiTsukisuRow = _
            DirectCast(m_TsukisuData.C_ZaiTsukisu.Select("YukoKbn = True AND KiKbn = " & m_InputKiKbn & " AND Tsukisu = " & m_InputTsukisu, "Tsukisu ASC"), CZaiTsukisuData.C_ZaiTsukisuRow())
        ' Expects a valid month row for the chosen period and month; with no match rows(0)
        ' throws IndexOutOfRangeException. The date shown is the end date of that month.
        Dim jpd As JapaneseEra = dateutil.ToJapaneseEra(rows(0).KikanTo)
        ' Era, era year and month of the chosen month's end date; the day of that date is not
        ' carried to the header.
        headerRow.OutputGengo = jpd.Era
        headerRow.OutputNen = jpd.Year
        headerRow.OutputTsuki = jpd.Month

        '③ 月数
        headerRow.Kagetsu = rows(0).Tsukisu

        '④ 年度:事業年度（開始日付、終了日付）
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        ' Fiscal-year records are fetched through a new logic object; each is compared with the
        ' chosen period below.
        Dim jigyoNendoData() As ZaiFw6JigyoNendoData = tsukisuLogic.GetJigyoNendo(userContext)

        ' If several records carry the chosen period, the last one wins. With none, the period
        ' fields stay unset.
        For Each rec As ZaiFw6JigyoNendoData In jigyoNendoData
            ' Integer comparison of the record's period with the input period; records for other
            ' periods are skipped.
            If rec.KiKbn = m_InputKiKbn Then
                ' jpd is reused; the month-end conversion above has already been copied into
                ' headerRow, so overwriting it here loses nothing.
                jpd = dateutil.ToJapaneseEra(rec.FromJigyoNendo)
                headerRow.FromJigyoNendoGengo = jpd.Era
                headerRow.FromJigyoNendoYear = jpd.Year
                ' Era and year come from the era conversion; month and day come straight from
                ' the date.
                headerRow.FromJigyoNendoMonth = rec.FromJigyoNendo.Month
                headerRow.FromJigyoNendoDay = rec.FromJigyoNendo.Day
                ' Converted separately from the start date, so a fiscal year that crosses an era
                ' boundary shows different eras for start and end.
                jpd = dateutil.ToJapaneseEra(rec.ToJigyoNendo)
                headerRow.ToJigyoNendoGengo = jpd.Era
                headerRow.ToJigyoNendoYear = jpd.Year
                headerRow.ToJigyoNendoMonth = rec.ToJigyoNendo.Month
                headerRow.ToJigyoNendoDay = rec.ToJigyoNendo.Day
            End If
        Next

        ' 単位(円、千円)
        If m_InputKingakuTanni = TaniYen Then
            ' Any unit value other than TaniYen or TaniSenYen leaves Tanni unset.
            ' MakeMeisaiData divides by 1,000 only when the value is 1.
            headerRow.Tanni = Yen
        ElseIf m_InputKingakuTanni = TaniSenYen Then
            ' Thousand-yen label; the amounts are scaled in MakeMeisaiData, not here.
            headerRow.Tanni = SenYen
        End If

        ' Added only after every field is set, so the returned data set holds this one header row.
        retHeaderData.Tables(0).Rows.Add(headerRow)
        Return retHeaderData
    End Function

    ''' <summary>
    ''' One detail line per sub-account that passes the filter and the zero check, in account
    ''' code then sub-account code order.
    ''' </summary>
    Private Function MakeMeisaiData() As CZaiShukeiOutputMeisaiData
        ' The same data set is handed to MakeMeisaiDataRow so new rows take its schema. For each
        ' sub-account row CalculationGokeiData scans every account-level row again, so the work
        ' grows with sub-accounts times account rows.
        Dim retMaisaiData As New CZaiShukeiOutputMeisaiData
        ' 科目範囲判断
        Dim filter As String = String.Empty

        'フィルタの生成
        filter = MakeFilter()

        'すべてのレコードを処理する.
        Dim rows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = _
        DirectCast(m_ZandakaData.C_ZaiKamokuZandaka.Select(filter, "KamokuCodeChar ASC, HojoCode ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        '科目レベル,補助科目レベルのデータテーブルに分ける
        SelectKamokuRow(rows)
        ' Rows are split by HojoCode. Account-level rows only feed the totals, and sub-account
        ' rows become the detail lines, so an account without any sub-account row in the
        ' selection prints nothing. ImportRow keeps the sorted order, so lines follow
        ' KamokuCodeChar and then HojoCode.
        SelectHojoKamokuRow(rows)

        'すべての補助科目レベルレコードを処理する.
        For Each dt As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In m_HojoKamokuRowData.C_ZaiKamokuZandaka

            'すべてのレコードを加算する.
            Dim gokeiData As GokeiDataStructure = CalculationGokeiData(dt.KamokuCode)

            ' レコード明細行生成
            Dim meisaiDataRow As CZaiShukeiOutputMeisaiData.C_ZaiShukeiOutputMeisaiRow = _
                MakeMeisaiDataRow(dt, gokeiData, retMaisaiData)

            'blankならデータを追加しない.
            If IsNoValue(meisaiDataRow, dt) Then Continue For

            ' Amounts are converted only after IsNoValue has tested them, so the zero check
            ' works in yen. A sub-account with 500 yen in the month is kept but prints as 0 in
            ' thousands. Each field, detail and total alike, is divided by 1,000 and truncated
            ' on its own, so 1,234,567 yen becomes 1,234. Two details of 1,500 and 1,600 show
            ' 1 and 1, while their account total of 3,100 shows 3. The composition ratios are
            ' not touched and stay as computed from yen.
            If m_InputKingakuTanni = 1 Then
                ' 単位が千円の場合
                meisaiDataRow.ZengetsuZandaka = Math.RoundDownAfterPoint(meisaiDataRow.ZengetsuZandaka / Kingakutani, 0)
                ' RoundDownAfterPoint with 0 digits keeps the whole-thousand part, the same step
                ' as the prior balance above; 987,654 yen of debit becomes 987.
                meisaiDataRow.KarikataHasseiGaku = Math.RoundDownAfterPoint(meisaiDataRow.KarikataHasseiGaku / Kingakutani, 0)
                meisaiDataRow.KashikataHasseiGaku = Math.RoundDownAfterPoint(meisaiDataRow.KashikataHasseiGaku / Kingakutani, 0)
                meisaiDataRow.TogetsuZandaka = Math.RoundDownAfterPoint(meisaiDataRow.TogetsuZandaka / Kingakutani, 0)
                meisaiDataRow.KishuZandaka = Math.RoundDownAfterPoint(meisaiDataRow.KishuZandaka / Kingakutani, 0)
                meisaiDataRow.KarikataRuikei = Math.RoundDownAfterPoint(meisaiDataRow.KarikataRuikei / Kingakutani, 0)
                meisaiDataRow.KashikataRuikei = Math.RoundDownAfterPoint(meisaiDataRow.KashikataRuikei / Kingakutani, 0)
                meisaiDataRow.Zogen = Math.RoundDownAfterPoint(meisaiDataRow.Zogen / Kingakutani, 0)
                ' The totals are divided on the line, not in gokeiData; gokeiData is a fresh copy
                ' for each line, so no total is divided twice even though every line of one
                ' account carries the same totals.
                meisaiDataRow.ZengetsuZandakaGokei = Math.RoundDownAfterPoint(meisaiDataRow.ZengetsuZandakaGokei / Kingakutani, 0)
                meisaiDataRow.KarikataHasseiGakuGokei = Math.RoundDownAfterPoint(meisaiDataRow.KarikataHasseiGakuGokei / Kingakutani, 0)
                meisaiDataRow.KashikataHasseiGakuGokei = Math.RoundDownAfterPoint(meisaiDataRow.KashikataHasseiGakuGokei / Kingakutani, 0)
                meisaiDataRow.TogetsuZandakaGokei = Math.RoundDownAfterPoint(meisaiDataRow.TogetsuZandakaGokei / Kingakutani, 0)
                meisaiDataRow.KishuZandakaGokei = Math.RoundDownAfterPoint(meisaiDataRow.KishuZandakaGokei / Kingakutani, 0)
                meisaiDataRow.KarikataRuikeiGokei = Math.RoundDownAfterPoint(meisaiDataRow.KarikataRuikeiGokei / Kingakutani, 0)
                meisaiDataRow.KashikataRuikeiGokei = Math.RoundDownAfterPoint(meisaiDataRow.KashikataRuikeiGokei / Kingakutani, 0)
                meisaiDataRow.ZogenGokei = Math.RoundDownAfterPoint(meisaiDataRow.ZogenGokei / Kingakutani, 0)
            End If


            ' MakeMeisaiDataRow only created the row from the table. It is added here, so
            ' lines rejected by IsNoValue never enter the table.
            retMaisaiData.C_ZaiShukeiOutputMeisai.AddC_ZaiShukeiOutputMeisaiRow(meisaiDataRow)
        Next
        ' Lines are in the sorted order of m_HojoKamokuRowData, because rows are added in loop
        ' order and none are reordered.
        Return retMaisaiData
    End Function

    ''' <summary>
    ''' Copies the account-level rows of the filtered, sorted selection into m_KamokuRowData, which
    ''' CalculationGokeiData later scans by account code.
    ''' </summary>
    Private Sub SelectKamokuRow(ByVal ZandakaData As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        ' Cleared first because the field keeps its rows between calls; without this a second
        ' CreateReportData would hold each account-level row twice, and summed totals such as a
        ' month-end balance of 40,000 would become 80,000.
        m_KamokuRowData.Tables(0).Clear()
        ' Rows are visited in the Select sort order, and ImportRow keeps that order.
        For Each row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In ZandakaData
            ' An empty HojoCode marks an account-level row.
            If row.HojoCode = String.Empty Then
                ' ImportRow copies the row into this table, so the row in m_ZandakaData is left in
                ' place and unchanged.
                m_KamokuRowData.Tables(0).ImportRow(row)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the sub-account rows of the same selection into m_HojoKamokuRowData, the table
    ''' MakeMeisaiData loops over for detail lines.
    ''' </summary>
    Private Sub SelectHojoKamokuRow(ByVal ZandakaData As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        ' Cleared for the same reason as m_KamokuRowData, so each call prints only the current
        ' selection.
        m_HojoKamokuRowData.Tables(0).Clear()
        For Each row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In ZandakaData
            ' The opposite test to SelectKamokuRow, so each selected row goes into exactly one of
            ' the two tables.
            If row.HojoCode <> String.Empty Then
                ' Copied as in SelectKamokuRow, keeping account code then sub-account code order.
                m_HojoKamokuRowData.Tables(0).ImportRow(row)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Builds a DataTable.Select expression. Listed codes are appended as bare numbers, and the
    ''' range bounds go inside single quotes.
    ''' </summary>
    Private Function MakeFilter() As String

        ' An empty result is valid and makes Select return every row of the balance table.
        Dim filter As New StringBuilder

        ' Listed codes are written as bare numbers against KamokuCode, while range bounds are
        ' quoted text against KamokuCodeChar.
        Select Case m_InputKamokuHanni
            ' All accounts except the listed ones. With an empty list the filter is empty and
            ' Select returns every row.
            Case Subete
                ' The count check avoids writing a bare "KamokuCode <> " with no value when the
                ' list is empty.
                If 0 < m_InputShiteiKamokuDs.C_ZaiShiteiKamoku.Rows.Count Then
                    filter.Append("KamokuCode <> ")
                    ' The first code goes in without a connector and later codes get " AND " in
                    ' front; codes 100 and 200 give "KamokuCode <> 100 AND KamokuCode <> 200".
                    filter.Append(m_InputShiteiKamokuDs.C_ZaiShiteiKamoku(0).KamokuCode.ToString())

                    ' For an index range from 1 to Count - 1 runs zero times for a single code, so
                    ' this check does not change the result.
                    If 1 < m_InputShiteiKamokuDs.C_ZaiShiteiKamoku.Rows.Count Then
                        ' Starts at index 1 because index 0 was written above without a connector.
                        For row As Integer = 1 To m_InputShiteiKamokuDs.C_ZaiShiteiKamoku.Rows.Count - 1
                            filter.Append(" AND KamokuCode <> ")
                            filter.Append(m_InputShiteiKamokuDs.C_ZaiShiteiKamoku(row).KamokuCode.ToString())
                        Next
                    End If
                End If

            ' KamokuCodeChar is compared as text, so "100" lies between "1" and "2", and "9"
            ' sorts above "10". Listed codes are then removed from the range.
            Case Hanni
                ' From "100" and To "199" give "KamokuCodeChar >= '100' AND KamokuCodeChar <=
                ' '199'"; both bounds are inclusive.
                filter.Append("KamokuCodeChar >= '")
                ' ToString on a String returns the same text, so the bound goes in unchanged.
                filter.Append(m_InputKamokuCodeFrom.ToString())
                filter.Append("' AND KamokuCodeChar <= '")
                filter.Append(m_InputKamokuCodeTo.ToString())
                filter.Append("'")

                ' In this mode a missing list is accepted and the range alone forms the filter.
                If Not m_InputShiteiKamokuDs Is Nothing Then
                    If 0 < m_InputShiteiKamokuDs.C_ZaiShiteiKamoku.Rows.Count Then
                        ' Starts at index 0 because the range clause already leads, so every
                        ' listed code needs its own " AND ".
                        For row As Integer = 0 To m_InputShiteiKamokuDs.C_ZaiShiteiKamoku.Rows.Count - 1
                            filter.Append(" AND KamokuCode <> ")
                            filter.Append(m_InputShiteiKamokuDs.C_ZaiShiteiKamoku(row).KamokuCode.ToString())
                        Next
                    End If
                End If

            ' Only the listed accounts, joined with OR. With an empty list the filter is empty
            ' and every account is selected.
            Case Kamoku
                ' With no codes listed the expression stays empty and no account is excluded.
                If 0 < m_InputShiteiKamokuDs.C_ZaiShiteiKamoku.Rows.Count Then
                    filter.Append("KamokuCode = ")
                    ' Codes 100 and 200 give "KamokuCode = 100 OR KamokuCode = 200"; no
                    ' parentheses are needed since no other clause is joined.
                    filter.Append(m_InputShiteiKamokuDs.C_ZaiShiteiKamoku(0).KamokuCode.ToString())

                    If 1 < m_InputShiteiKamokuDs.C_ZaiShiteiKamoku.Rows.Count Then
                        For row As Integer = 1 To m_InputShiteiKamokuDs.C_ZaiShiteiKamoku.Rows.Count - 1
                            filter.Append(" OR KamokuCode = ")
                            filter.Append(m_InputShiteiKamokuDs.C_ZaiShiteiKamoku(row).KamokuCode.ToString())
                        Next
                    End If
                End If

            ' Thrown before any rows are selected or split, so an unknown range mode builds no
            ' detail data at all.
            Case Else
                Throw New Pap05ArgumentException("科目範囲にエラーデータがあります。")
        End Select

        ' Passed straight to DataTable.Select in MakeMeisaiData together with the account code and
        ' sub-account code sort.
        Return filter.ToString()
    End Function


    ''' <summary>
    ''' Totals for one account, taken from its account-level rows with that code. Prior balance,
    ''' debit, credit and month-end amounts add up across matching rows. Opening balance, both
    ''' cumulative totals and the increase/decrease are assigned, so the last matching row wins.
    ''' With no matching row every total stays 0 and the month is not checked here.
    ''' </summary>
    Private Function CalculationGokeiData(ByVal kamokuCode As Integer) As GokeiDataStructure
        ' A Structure local, returned by value, so the caller's copy is independent of later calls
        ' for other accounts.
        Dim gokeiData As GokeiDataStructure
        ' 科目レベルレコードの各月の発生額、前月残高、当月残高、当月構成比、期首残高、期首残構成比、
        ' 累計額(借方)、累計額(貸方)、増減欄は貸借区分により分岐させる。

        For Each rec As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In m_KamokuRowData.C_ZaiKamokuZandaka

            ' Matches on the integer KamokuCode, so every account-level row carrying that code
            ' adds to the totals.
            If kamokuCode = rec.KamokuCode Then
                ' 決算仕訳区分を判定
                If m_InputKessanShiwakeKbn = Output Then
                    ' The prior balance of month n is the month-end balance of month n-1, and
                    ' for month 1 it is the opening balance KishuZandaka. Example: month 4
                    ' takes Zandaka3 as prior balance, the month-4 debit and credit, and
                    ' Zandaka4 as month-end.
                    Select Case m_InputTsukisu
                        Case kagetu1
                            ' With two account-level rows for one code holding KishuZandaka 100
                            ' and 50, the month-1 prior-month total is 150.
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.KishuZandaka
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku1
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku1
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka1
                        Case kagetu2
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka1
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku2
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku2
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka2
                        Case kagetu3
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka2
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku3
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku3
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka3
                        Case kagetu4
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka3
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku4
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku4
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka4
                        Case kagetu5
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka4
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku5
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku5
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka5
                        Case kagetu6
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka5
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku6
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku6
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka6
                        Case kagetu7
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka6
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku7
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku7
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka7
                        Case kagetu8
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka7
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku8
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku8
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka8
                        Case kagetu9
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka8
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku9
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku9
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka9
                        Case kagetu10
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka9
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku10
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku10
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka10
                        Case kagetu11
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka10
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku11
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku11
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka11
                        Case kagetu12
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka11
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku12
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku12
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka12
                        Case kagetu13
                            ' Month 13 follows the same step: prior balance from Zandaka12,
                            ' movement and month-end from the month-13 columns.
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka12
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku13
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku13
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka13
                        ' Thrown only when the account has an account-level row; otherwise the
                        ' month is first checked in MakeMeisaiDataRow.
                        Case Else
                            Throw New Pap05ArgumentException("出力月にエラーデータがあります。")
                    End Select
                End If
                ' 決算仕訳区分="1"の場合
                If m_InputKessanShiwakeKbn = NoOuput Then
                    ' Same month mapping over the KessanNashi columns.
                    Select Case m_InputTsukisu
                        ' Month 1 reads the plain KishuZandaka column in this mode too; only the
                        ' movement and month-end columns switch to KessanNashi.
                        Case kagetu1
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.KishuZandaka
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku1KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku1KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka1KessanNashi
                        Case kagetu2
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka1KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku2KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku2KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka2KessanNashi
                        Case kagetu3
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka2KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku3KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku3KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka3KessanNashi
                        Case kagetu4
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka3KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku4KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku4KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka4KessanNashi
                        Case kagetu5
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka4KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku5KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku5KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka5KessanNashi
                        Case kagetu6
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka5KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku6KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku6KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka6KessanNashi
                        Case kagetu7
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka6KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku7KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku7KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka7KessanNashi
                        Case kagetu8
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka7KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku8KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku8KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka8KessanNashi
                        Case kagetu9
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka8KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku9KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku9KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka9KessanNashi
                        Case kagetu10
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka9KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku10KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku10KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka10KessanNashi
                        Case kagetu11
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka10KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku11KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku11KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka11KessanNashi
                        Case kagetu12
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka11KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku12KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku12KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka12KessanNashi
                        Case kagetu13
                            gokeiData.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei + rec.Zandaka12KessanNashi
                            gokeiData.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei + rec.KarikataHasseiGaku13KessanNashi
                            gokeiData.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei + rec.KashikataHasseiGaku13KessanNashi
                            gokeiData.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei + rec.Zandaka13KessanNashi
                        Case Else
                            ' Same error as the other branch, raised only when an account-level
                            ' row matched the code.
                            Throw New Pap05ArgumentException("出力月にエラーデータがあります。")
                    End Select
                End If

                ' The account's own ratio is 100 whenever its balance is non-zero, whatever
                ' the sub-account ratios add up to. Three equal sub-accounts show 33.33 each,
                ' 99.99 together.
                If gokeiData.TogetsuZandakaGokei = 0 Then
                    ' Re-evaluated after every matching row, so the final value follows the full
                    ' sum; a sum of 0 from rows of +500 and -500 gives 0.
                    gokeiData.TogetsuKoseihiGokei = 0
                Else
                    ' 100 also for a negative non-zero balance.
                    gokeiData.TogetsuKoseihiGokei = 100
                End If
                ' Compared with 0 next to set the 0-or-100 opening ratio; MakeMeisaiDataRow
                ' divides each sub-account's opening balance by it.
                gokeiData.KishuZandakaGokei = rec.KishuZandaka
                If gokeiData.KishuZandakaGokei = 0 Then
                    gokeiData.KishuKoseihiGokei = 0
                Else
                    gokeiData.KishuKoseihiGokei = 100
                End If

                '「累計額(借方)−累計額(貸方)」で残高を求める.
                gokeiData.KarikataRuikeiGokei = CalculationKarikataRuikeiGokei(rec)
                ' The credit counterpart, from the same row and months.
                gokeiData.KashikataRuikeiGokei = CalculationKashikataRuikeiGokei(rec)

                ' Debit-side accounts take debit minus credit, credit-side accounts credit
                ' minus debit. Example: a credit-side account with cumulative debit 200,000
                ' and credit 500,000 gives 300,000. A KariKashiKbn other than "0" or "1"
                ' leaves ZogenGokei at 0.
                If rec.KariKashiKbn = Karikata Then
                    ' Debit-side account: cumulative debit 700,000 and credit 250,000 give
                    ' 450,000.
                    gokeiData.ZogenGokei = gokeiData.KarikataRuikeiGokei - gokeiData.KashikataRuikeiGokei
                ElseIf rec.KariKashiKbn = Kashikata Then
                    gokeiData.ZogenGokei = gokeiData.KashikataRuikeiGokei - gokeiData.KarikataRuikeiGokei
                End If
            End If
        Next
        ' With no matching account-level row all ten fields are 0, so the sub-account lines show 0
        ' ratios and 0 totals.
        Return gokeiData
    End Function

    ''' <summary>
    ''' Fills one detail line for a sub-account and copies its account's totals onto it. The row
    ''' is created from retMaisaiData but not added to it.
    ''' </summary>
    Private Function MakeMeisaiDataRow(ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal gokeiData As GokeiDataStructure, ByVal retMaisaiData As CZaiShukeiOutputMeisaiData) _
        As CZaiShukeiOutputMeisaiData.C_ZaiShukeiOutputMeisaiRow

        ' Created from the table passed in, so it has the detail schema, but it is not added here.
        Dim meisaiRow As CZaiShukeiOutputMeisaiData.C_ZaiShukeiOutputMeisaiRow = _
            retMaisaiData.C_ZaiShukeiOutputMeisai.NewC_ZaiShukeiOutputMeisaiRow

        ' Names have every space removed by DeleteSpace; both codes are copied unchanged.
        meisaiRow.KamokuHyojiName = DeleteSpace(zandakaRow.KamokuHyojiName)
        meisaiRow.KamokuCode = zandakaRow.KamokuCode
        meisaiRow.HojoHyojiName = DeleteSpace(zandakaRow.HojoHyojiName)
        meisaiRow.HojoCode = zandakaRow.HojoCode
        ' The month mapping is repeated here for the sub-account row; it mirrors
        ' CalculationGokeiData branch for branch, so line amounts and totals use the same columns.
        If m_InputKessanShiwakeKbn = Output Then
            ' Same month mapping as CalculationGokeiData. Here an out-of-range month throws
            ' for every sub-account when the value is 0 or 1, so the cumulative helpers below
            ' only see months 1 to 13.
            Select Case m_InputTsukisu
                Case kagetu1
                    ' For month 1 the sub-account's own opening balance serves as prior balance.
                    meisaiRow.ZengetsuZandaka = zandakaRow.KishuZandaka
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku1
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku1
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka1
                Case kagetu2
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka1
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku2
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku2
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka2
                Case kagetu3
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka2
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku3
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku3
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka3
                Case kagetu4
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka3
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku4
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku4
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka4
                Case kagetu5
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka4
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku5
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku5
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka5
                Case kagetu6
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka5
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku6
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku6
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka6
                Case kagetu7
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka6
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku7
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku7
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka7
                Case kagetu8
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka7
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku8
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku8
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka8
                Case kagetu9
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka8
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku9
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku9
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka9
                Case kagetu10
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka9
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku10
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku10
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka10
                Case kagetu11
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka10
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku11
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku11
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka11
                Case kagetu12
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka11
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku12
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku12
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka12
                Case kagetu13
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka12
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku13
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku13
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka13
                Case Else
                    Throw New Pap05ArgumentException("出力月にエラーデータがあります。")
            End Select
        End If

        ' Separate If, not ElseIf; because the two values differ, at most one of the two Select
        ' Case blocks runs.
        If m_InputKessanShiwakeKbn = NoOuput Then
            Select Case m_InputTsukisu
                Case kagetu1
                    ' As in the other branch, month 1 takes the plain KishuZandaka column.
                    meisaiRow.ZengetsuZandaka = zandakaRow.KishuZandaka
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku1KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku1KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka1KessanNashi
                Case kagetu2
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka1KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku2KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku2KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka2KessanNashi
                Case kagetu3
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka2KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku3KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku3KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka3KessanNashi
                Case kagetu4
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka3KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku4KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku4KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka4KessanNashi
                Case kagetu5
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka4KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku5KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku5KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka5KessanNashi
                Case kagetu6
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka5KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku6KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku6KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka6KessanNashi
                Case kagetu7
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka6KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku7KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku7KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka7KessanNashi
                Case kagetu8
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka7KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku8KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku8KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka8KessanNashi
                Case kagetu9
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka8KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku9KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku9KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka9KessanNashi
                Case kagetu10
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka9KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku10KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku10KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka10KessanNashi
                Case kagetu11
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka10KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku11KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku11KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka11KessanNashi
                Case kagetu12
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka11KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku12KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku12KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka12KessanNashi
                Case kagetu13
                    meisaiRow.ZengetsuZandaka = zandakaRow.Zandaka12KessanNashi
                    meisaiRow.KarikataHasseiGaku = zandakaRow.KarikataHasseiGaku13KessanNashi
                    meisaiRow.KashikataHasseiGaku = zandakaRow.KashikataHasseiGaku13KessanNashi
                    meisaiRow.TogetsuZandaka = zandakaRow.Zandaka13KessanNashi
                Case Else
                    ' Same month check as the other branch, reached for every sub-account line.
                    Throw New Pap05ArgumentException("出力月にエラーデータがあります。")
            End Select
        End If

        ' 当月構成比
        If gokeiData.TogetsuZandakaGokei <> 0 Then
            ' Share of the account's month-end balance in percent, cut to two decimals and
            ' computed from yen amounts. Example: 1,000 of 3,000 gives 33.333… and stores
            ' 33.33. A zero account total gives 0 instead of dividing by zero.
            meisaiRow.TogetsuKoseihi = (meisaiRow.TogetsuZandaka / gokeiData.TogetsuZandakaGokei) * 100
            ' Cut, not rounded, to two decimals, so 66.666… becomes 66.66 and not 66.67.
            meisaiRow.TogetsuKoseihi = Math.RoundDownAfterPoint(meisaiRow.TogetsuKoseihi, 2)
        Else
            ' Also taken when the account has no account-level row, since its total is then 0.
            meisaiRow.TogetsuKoseihi = 0
        End If

        '期首残高
        meisaiRow.KishuZandaka = zandakaRow.KishuZandaka
        ' 期首残高構成比
        If gokeiData.KishuZandakaGokei <> 0 Then
            ' Same ratio for the opening balance against the account's opening balance.
            meisaiRow.KishuKoseihi = (meisaiRow.KishuZandaka / gokeiData.KishuZandakaGokei) * 100
            ' An opening balance of 2,000 against an account opening balance of 6,000 gives
            ' 33.333…, stored as 33.33.
            meisaiRow.KishuKoseihi = Math.RoundDownAfterPoint(meisaiRow.KishuKoseihi, 2)
        Else
            ' A zero opening total gives 0 rather than dividing by zero.
            meisaiRow.KishuKoseihi = 0
        End If

        ' 累計(借方)
        meisaiRow.KarikataRuikei = CalculationKarikataRuikei(zandakaRow)
        ' 累計(貸方)
        meisaiRow.KashikataRuikei = CalculationKashikataRuikei(zandakaRow)
        ' 増減欄(累計額)
        If zandakaRow.KariKashiKbn = Karikata Then
            ' Debit-side sub-account: cumulative debit 800,000 and credit 300,000 give 500,000.
            meisaiRow.Zogen = meisaiRow.KarikataRuikei - meisaiRow.KashikataRuikei
        ElseIf zandakaRow.KariKashiKbn = Kashikata Then
            ' Credit-side sub-account: cumulative debit 100,000 and credit 400,000 give 300,000;
            ' other KariKashiKbn values leave Zogen unset here.
            meisaiRow.Zogen = meisaiRow.KashikataRuikei - meisaiRow.KarikataRuikei
        End If

        ' The totals come from the account-level row, not from summing the sub-account lines,
        ' so they need not equal the sum of the lines. Every line of one account carries the
        ' same totals.
        meisaiRow.ZengetsuZandakaGokei = gokeiData.ZengetsuZandakaGokei
        ' Account debit total for the month, the same on every line of this account.
        meisaiRow.KarikataHasseiGakuGokei = gokeiData.KarikataHasseiGakuGokei
        meisaiRow.KashikataHasseiGakuGokei = gokeiData.KashikataHasseiGakuGokei
        meisaiRow.TogetsuZandakaGokei = gokeiData.TogetsuZandakaGokei
        ' Copied as 0 or 100; it is not among the fields divided in thousand-yen mode.
        meisaiRow.TogetsuKoseihiGokei = gokeiData.TogetsuKoseihiGokei
        meisaiRow.KishuZandakaGokei = gokeiData.KishuZandakaGokei
        meisaiRow.KishuKoseihiGokei = gokeiData.KishuKoseihiGokei
        meisaiRow.KarikataRuikeiGokei = gokeiData.KarikataRuikeiGokei
        meisaiRow.KashikataRuikeiGokei = gokeiData.KashikataRuikeiGokei
        ' The account's increase or decrease, from the account-level row's KariKashiKbn and not
        ' the sub-account's.
        meisaiRow.ZogenGokei = gokeiData.ZogenGokei

        ' Returned detached; MakeMeisaiData adds it only after IsNoValue keeps it.
        Return meisaiRow
    End Function

    ''' <summary>
    ''' Cumulative debit for the sub-account: the sum of months 1 through m_InputTsukisu.
    ''' Example: month 3 adds KarikataHasseiGaku1 to KarikataHasseiGaku3. A month of 0 or less
    ''' gives 0.
    ''' </summary>
    Private Function CalculationKarikataRuikei(ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal
        '決算仕訳区分="0"の場合
        Dim KarikataRuikei As New Decimal

        ' The result starts at 0, so for a closing-entry value other than 0 or 1 neither branch
        ' runs and 0 is returned.
        If m_InputKessanShiwakeKbn = Output Then
            ' An upper bound of kagetu13 - 1 gives 13 slots, indexed by month minus one.
            ' kagetu10 to kagetu12 are used here as indices 10 to 12, that is, months 11 to
            ' 13.
            Dim KarikataHasseiGakuArray() As Decimal = New Decimal(kagetu13 - 1) {}
            ' Copies the thirteen monthly debit columns into positions 0 to 12 so the loop can sum
            ' them by index.
            With zandakaRow
                KarikataHasseiGakuArray(0) = .KarikataHasseiGaku1
                KarikataHasseiGakuArray(1) = .KarikataHasseiGaku2
                KarikataHasseiGakuArray(2) = .KarikataHasseiGaku3
                KarikataHasseiGakuArray(3) = .KarikataHasseiGaku4
                KarikataHasseiGakuArray(4) = .KarikataHasseiGaku5
                KarikataHasseiGakuArray(5) = .KarikataHasseiGaku6
                KarikataHasseiGakuArray(6) = .KarikataHasseiGaku7
                KarikataHasseiGakuArray(7) = .KarikataHasseiGaku8
                KarikataHasseiGakuArray(8) = .KarikataHasseiGaku9
                KarikataHasseiGakuArray(9) = .KarikataHasseiGaku10
                KarikataHasseiGakuArray(kagetu10) = .KarikataHasseiGaku11
                KarikataHasseiGakuArray(kagetu11) = .KarikataHasseiGaku12
                KarikataHasseiGakuArray(kagetu12) = .KarikataHasseiGaku13
            End With
            Dim i As Integer
            ' Month 5 sums positions 0 to 4, the first five months; month 1 reads only position 0.
            For i = 0 To m_InputTsukisu - 1
                ' Decimal addition, so the sum keeps every yen without rounding.
                KarikataRuikei = KarikataRuikei + KarikataHasseiGakuArray(i)
            Next i
            ' 決算仕訳区分="1"の場合
        ElseIf m_InputKessanShiwakeKbn = NoOuput Then
            ' Same thirteen-position layout, filled from the KessanNashi debit columns.
            Dim KarikataHasseiGakuKessanNashiArray() As Decimal = New Decimal(kagetu13 - 1) {}
            With zandakaRow
                KarikataHasseiGakuKessanNashiArray(0) = .KarikataHasseiGaku1KessanNashi
                KarikataHasseiGakuKessanNashiArray(1) = .KarikataHasseiGaku2KessanNashi
                KarikataHasseiGakuKessanNashiArray(2) = .KarikataHasseiGaku3KessanNashi
                KarikataHasseiGakuKessanNashiArray(3) = .KarikataHasseiGaku4KessanNashi
                KarikataHasseiGakuKessanNashiArray(4) = .KarikataHasseiGaku5KessanNashi
                KarikataHasseiGakuKessanNashiArray(5) = .KarikataHasseiGaku6KessanNashi
                KarikataHasseiGakuKessanNashiArray(6) = .KarikataHasseiGaku7KessanNashi
                KarikataHasseiGakuKessanNashiArray(7) = .KarikataHasseiGaku8KessanNashi
                KarikataHasseiGakuKessanNashiArray(8) = .KarikataHasseiGaku9KessanNashi
                KarikataHasseiGakuKessanNashiArray(9) = .KarikataHasseiGaku10KessanNashi
                KarikataHasseiGakuKessanNashiArray(kagetu10) = .KarikataHasseiGaku11KessanNashi
                KarikataHasseiGakuKessanNashiArray(kagetu11) = .KarikataHasseiGaku12KessanNashi
                KarikataHasseiGakuKessanNashiArray(kagetu12) = .KarikataHasseiGaku13KessanNashi
            End With
            Dim i As Integer
            ' Same bound as the other branch; month 13 reads all thirteen positions.
            For i = 0 To m_InputTsukisu - 1
                KarikataRuikei = KarikataRuikei + KarikataHasseiGakuKessanNashiArray(i)
            Next i
        End If

        ' Used for the detail line's cumulative debit and, with the credit sum, for its
        ' increase/decrease.
        Return KarikataRuikei
    End Function

    ''' <summary>
    ''' Credit-side counterpart of CalculationKarikataRuikei, over the same months.
    ''' </summary>
    Private Function CalculationKashikataRuikei(ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal
        ' Starts at 0, which is also the result when neither branch runs.
        Dim KashikataRuikei As New Decimal


        If m_InputKessanShiwakeKbn = Output Then
            ' Credit columns of months 1 to 13 in positions 0 to 12.
            Dim KashikataHasseiGakuArray() As Decimal = New Decimal(kagetu13 - 1) {}
            With zandakaRow
                KashikataHasseiGakuArray(0) = .KashikataHasseiGaku1
                KashikataHasseiGakuArray(1) = .KashikataHasseiGaku2
                KashikataHasseiGakuArray(2) = .KashikataHasseiGaku3
                KashikataHasseiGakuArray(3) = .KashikataHasseiGaku4
                KashikataHasseiGakuArray(4) = .KashikataHasseiGaku5
                KashikataHasseiGakuArray(5) = .KashikataHasseiGaku6
                KashikataHasseiGakuArray(6) = .KashikataHasseiGaku7
                KashikataHasseiGakuArray(7) = .KashikataHasseiGaku8
                KashikataHasseiGakuArray(8) = .KashikataHasseiGaku9
                KashikataHasseiGakuArray(9) = .KashikataHasseiGaku10
                KashikataHasseiGakuArray(kagetu10) = .KashikataHasseiGaku11
                KashikataHasseiGakuArray(kagetu11) = .KashikataHasseiGaku12
                KashikataHasseiGakuArray(kagetu12) = .KashikataHasseiGaku13
            End With
            Dim i As Integer
            ' Month 3 sums positions 0 to 2: months 1, 2 and 3.
            For i = 0 To m_InputTsukisu - 1
                KashikataRuikei = KashikataRuikei + KashikataHasseiGakuArray(i)
            Next i


            ' 決算仕訳区分="1"の場合
        ElseIf m_InputKessanShiwakeKbn = NoOuput Then
            ' KessanNashi credit columns in the same positions.
            Dim KashikataHasseiGakuKessanNashiArray() As Decimal = New Decimal(kagetu13 - 1) {}
            With zandakaRow
                KashikataHasseiGakuKessanNashiArray(0) = .KashikataHasseiGaku1KessanNashi
                KashikataHasseiGakuKessanNashiArray(1) = .KashikataHasseiGaku2KessanNashi
                KashikataHasseiGakuKessanNashiArray(2) = .KashikataHasseiGaku3KessanNashi
                KashikataHasseiGakuKessanNashiArray(3) = .KashikataHasseiGaku4KessanNashi
                KashikataHasseiGakuKessanNashiArray(4) = .KashikataHasseiGaku5KessanNashi
                KashikataHasseiGakuKessanNashiArray(5) = .KashikataHasseiGaku6KessanNashi
                KashikataHasseiGakuKessanNashiArray(6) = .KashikataHasseiGaku7KessanNashi
                KashikataHasseiGakuKessanNashiArray(7) = .KashikataHasseiGaku8KessanNashi
                KashikataHasseiGakuKessanNashiArray(8) = .KashikataHasseiGaku9KessanNashi
                KashikataHasseiGakuKessanNashiArray(9) = .KashikataHasseiGaku10KessanNashi
                KashikataHasseiGakuKessanNashiArray(kagetu10) = .KashikataHasseiGaku11KessanNashi
                KashikataHasseiGakuKessanNashiArray(kagetu11) = .KashikataHasseiGaku12KessanNashi
                KashikataHasseiGakuKessanNashiArray(kagetu12) = .KashikataHasseiGaku13KessanNashi
            End With
            Dim i As Integer
            ' Loop bound taken from the same month input as the debit sum, so both cover identical
            ' months.
            For i = 0 To m_InputTsukisu - 1
                KashikataRuikei = KashikataRuikei + KashikataHasseiGakuKessanNashiArray(i)
            Next i
        End If

        ' Used for the line's cumulative credit and as the other operand of its increase/decrease.
        Return KashikataRuikei
    End Function

    ''' <summary>
    ''' Same month sum, taken on the account-level row for the totals. The Select Case in
    ''' CalculationGokeiData has already checked the month before this is called.
    ''' </summary>
    Private Function CalculationKarikataRuikeiGokei(ByVal kamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal
        ' Starts at 0, returned as is for a closing-entry value other than 0 or 1.
        Dim KarikataRuikeiGokei As New Decimal
        ' 決算仕訳区分="0"の場合
        If m_InputKessanShiwakeKbn = Output Then
            ' Filled from the account-level row's debit columns, not from any sub-account.
            Dim KarikataHasseiGakuArray() As Decimal = New Decimal(kagetu13 - 1) {}
            With kamokuRow
                KarikataHasseiGakuArray(0) = .KarikataHasseiGaku1
                KarikataHasseiGakuArray(1) = .KarikataHasseiGaku2
                KarikataHasseiGakuArray(2) = .KarikataHasseiGaku3
                KarikataHasseiGakuArray(3) = .KarikataHasseiGaku4
                KarikataHasseiGakuArray(4) = .KarikataHasseiGaku5
                KarikataHasseiGakuArray(5) = .KarikataHasseiGaku6
                KarikataHasseiGakuArray(6) = .KarikataHasseiGaku7
                KarikataHasseiGakuArray(7) = .KarikataHasseiGaku8
                KarikataHasseiGakuArray(8) = .KarikataHasseiGaku9
                KarikataHasseiGakuArray(9) = .KarikataHasseiGaku10
                KarikataHasseiGakuArray(kagetu10) = .KarikataHasseiGaku11
                KarikataHasseiGakuArray(kagetu11) = .KarikataHasseiGaku12
                KarikataHasseiGakuArray(kagetu12) = .KarikataHasseiGaku13
            End With
            Dim i As Integer
            ' Month 12 sums positions 0 to 11, leaving month 13 out.
            For i = 0 To m_InputTsukisu - 1
                KarikataRuikeiGokei = KarikataRuikeiGokei + KarikataHasseiGakuArray(i)
            Next i
            ' 決算仕訳区分="1"の場合
        ElseIf m_InputKessanShiwakeKbn = NoOuput Then
            ' KessanNashi debit columns of the account-level row.
            Dim KarikataHasseiGakuKessanNashiArray() As Decimal = New Decimal(kagetu13 - 1) {}
            With kamokuRow
                KarikataHasseiGakuKessanNashiArray(0) = .KarikataHasseiGaku1KessanNashi
                KarikataHasseiGakuKessanNashiArray(1) = .KarikataHasseiGaku2KessanNashi
                KarikataHasseiGakuKessanNashiArray(2) = .KarikataHasseiGaku3KessanNashi
                KarikataHasseiGakuKessanNashiArray(3) = .KarikataHasseiGaku4KessanNashi
                KarikataHasseiGakuKessanNashiArray(4) = .KarikataHasseiGaku5KessanNashi
                KarikataHasseiGakuKessanNashiArray(5) = .KarikataHasseiGaku6KessanNashi
                KarikataHasseiGakuKessanNashiArray(6) = .KarikataHasseiGaku7KessanNashi
                KarikataHasseiGakuKessanNashiArray(7) = .KarikataHasseiGaku8KessanNashi
                KarikataHasseiGakuKessanNashiArray(8) = .KarikataHasseiGaku9KessanNashi
                KarikataHasseiGakuKessanNashiArray(9) = .KarikataHasseiGaku10KessanNashi
                KarikataHasseiGakuKessanNashiArray(kagetu10) = .KarikataHasseiGaku11KessanNashi
                KarikataHasseiGakuKessanNashiArray(kagetu11) = .KarikataHasseiGaku12KessanNashi
                KarikataHasseiGakuKessanNashiArray(kagetu12) = .KarikataHasseiGaku13KessanNashi
            End With
            Dim i As Integer
            ' Same bound as the branch above.
            For i = 0 To m_InputTsukisu - 1
                KarikataRuikeiGokei = KarikataRuikeiGokei + KarikataHasseiGakuKessanNashiArray(i)
            Next i
        End If

        ' Assigned, not added, in CalculationGokeiData, so with several account-level rows for one
        ' code only the last row's sum remains.
        Return KarikataRuikeiGokei
    End Function

    ''' <summary>
    ''' Credit-side counterpart of CalculationKarikataRuikeiGokei.
    ''' </summary>
    Private Function CalculationKashikataRuikeiGokei(ByVal kamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal
        ' Starts at 0, the result when no branch runs.
        Dim KashikataRuikeiGokei As New Decimal

        ' 決算仕訳区分="0"の場合
        If m_InputKessanShiwakeKbn = Output Then
            ' Credit columns of the account-level row in positions 0 to 12.
            Dim KashikataHasseiGakuArray() As Decimal = New Decimal(kagetu13 - 1) {}
            With kamokuRow
                KashikataHasseiGakuArray(0) = .KashikataHasseiGaku1
                KashikataHasseiGakuArray(1) = .KashikataHasseiGaku2
                KashikataHasseiGakuArray(2) = .KashikataHasseiGaku3
                KashikataHasseiGakuArray(3) = .KashikataHasseiGaku4
                KashikataHasseiGakuArray(4) = .KashikataHasseiGaku5
                KashikataHasseiGakuArray(5) = .KashikataHasseiGaku6
                KashikataHasseiGakuArray(6) = .KashikataHasseiGaku7
                KashikataHasseiGakuArray(7) = .KashikataHasseiGaku8
                KashikataHasseiGakuArray(8) = .KashikataHasseiGaku9
                KashikataHasseiGakuArray(9) = .KashikataHasseiGaku10
                KashikataHasseiGakuArray(kagetu10) = .KashikataHasseiGaku11
                KashikataHasseiGakuArray(kagetu11) = .KashikataHasseiGaku12
                KashikataHasseiGakuArray(kagetu12) = .KashikataHasseiGaku13
            End With
            Dim i As Integer
            ' Month 2 sums positions 0 and 1.
            For i = 0 To m_InputTsukisu - 1
                KashikataRuikeiGokei = KashikataRuikeiGokei + KashikataHasseiGakuArray(i)
            Next i
            ' 決算仕訳区分="1"の場合
        ElseIf m_InputKessanShiwakeKbn = NoOuput Then
            ' KessanNashi credit columns of the account-level row.
            Dim KashikataHasseiGakuKessanNashiArray() As Decimal = New Decimal(kagetu13 - 1) {}
            With kamokuRow
                KashikataHasseiGakuKessanNashiArray(0) = .KashikataHasseiGaku1KessanNashi
                KashikataHasseiGakuKessanNashiArray(1) = .KashikataHasseiGaku2KessanNashi
                KashikataHasseiGakuKessanNashiArray(2) = .KashikataHasseiGaku3KessanNashi
                KashikataHasseiGakuKessanNashiArray(3) = .KashikataHasseiGaku4KessanNashi
                KashikataHasseiGakuKessanNashiArray(4) = .KashikataHasseiGaku5KessanNashi
                KashikataHasseiGakuKessanNashiArray(5) = .KashikataHasseiGaku6KessanNashi
                KashikataHasseiGakuKessanNashiArray(6) = .KashikataHasseiGaku7KessanNashi
                KashikataHasseiGakuKessanNashiArray(7) = .KashikataHasseiGaku8KessanNashi
                KashikataHasseiGakuKessanNashiArray(8) = .KashikataHasseiGaku9KessanNashi
                KashikataHasseiGakuKessanNashiArray(9) = .KashikataHasseiGaku10KessanNashi
                KashikataHasseiGakuKessanNashiArray(kagetu10) = .KashikataHasseiGaku11KessanNashi
                KashikataHasseiGakuKessanNashiArray(kagetu11) = .KashikataHasseiGaku12KessanNashi
                KashikataHasseiGakuKessanNashiArray(kagetu12) = .KashikataHasseiGaku13KessanNashi
            End With
            Dim i As Integer
            ' Same bound as the branch above.
            For i = 0 To m_InputTsukisu - 1
                KashikataRuikeiGokei = KashikataRuikeiGokei + KashikataHasseiGakuKessanNashiArray(i)
            Next i
        End If

        ' Paired with the debit sum in CalculationGokeiData to give ZogenGokei.
        Return KashikataRuikeiGokei
    End Function

    ''' <summary>
    ''' Returns True when the line should be dropped. Only prior balance, debit, credit and
    ''' month-end balance are tested. Opening balance and cumulative amounts are ignored, so a
    ''' line with only an opening balance, or only earlier-month movement, is still dropped when
    ''' those four are zero. The test runs on yen amounts.
    ''' </summary>
    Private Function IsNoValue(ByVal row As CZaiShukeiOutputMeisaiData.C_ZaiShukeiOutputMeisaiRow, ByVal HojokamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Boolean
        ' The four tested amounts are the line's own yen amounts from MakeMeisaiDataRow. With zero
        ' mode 0, a sub-account with code other than ZZZZZ, all four amounts 0 and HojoNaibuID 5
        ' is kept and prints a line of zeros.
        With row
            ' Value 1 drops every all-zero line. Value 0 drops an all-zero line only for the
            ' ZZZZZ sub-account code, or for a row with HojoNaibuID 0 whose SpaceHojoShiyoKbn
            ' is not set; other all-zero sub-accounts are kept. Any other value keeps every
            ' line.
            If m_InputZandakaZeroKbn = 1 Then
                ' 前月残高、計上額借方、計上額貸方、当月残高が0でデータを除く
                If .ZengetsuZandaka = Decimal.Zero AndAlso _
                    .KarikataHasseiGaku = Decimal.Zero AndAlso _
                    .KashikataHasseiGaku = Decimal.Zero AndAlso _
                    .TogetsuZandaka = Decimal.Zero Then
                    ' In this mode the sub-account code and IDs are not looked at.
                    Return True
                End If

            ElseIf m_InputZandakaZeroKbn = 0 Then

                ' 【補助なし】前期末、計上額借方、計上額貸方、当月末がゼロ以外を表示対象とし、前月からの繰越残高が０の場合でも出力を行う.
                If .HojoCode.Equals(Sagakugyo) AndAlso _
                                   .ZengetsuZandaka = Decimal.Zero AndAlso _
                                   .KarikataHasseiGaku = Decimal.Zero AndAlso _
                                   .KashikataHasseiGaku = Decimal.Zero AndAlso _
                                   .TogetsuZandaka = Decimal.Zero Then
                    ' String.Equals compares by exact characters, so only the code ZZZZZ in that
                    ' exact form matches.
                    Return True
                End If

                ' HojoNaibuID and SpaceHojoShiyoKbn come from the source balance row, since
                ' MakeMeisaiDataRow copies neither onto the detail line.
                If HojokamokuRow.HojoNaibuID = 0 AndAlso _
                    Not HojokamokuRow.SpaceHojoShiyoKbn AndAlso _
                    .ZengetsuZandaka = Decimal.Zero AndAlso _
                    .KarikataHasseiGaku = Decimal.Zero AndAlso _
                    .KashikataHasseiGaku = Decimal.Zero AndAlso _
                    .TogetsuZandaka = Decimal.Zero Then
                    ' Dropped only when the ID is 0, the flag is False and all four amounts are 0.
                    Return True
                End If
            End If
        End With

        ' No rule matched, so the line is added to the detail table.
        Return False
    End Function

    ''' <summary>
    ''' Removes every half-width and full-width space, inside the name as well as at the ends.
    ''' </summary>
    Private Function DeleteSpace(ByVal target As String) As String
        ' Removes half-width spaces anywhere in the text, so "Cash  Box" becomes "CashBox".
        target = target.Replace(" ", "")
        ' Removes full-width ideographic spaces, which the half-width replace above does not
        ' touch.
        target = target.Replace("　", "")
        ' Returned for display only; codes, not names, are used to match and sort rows.
        Return target
    End Function
End Class
