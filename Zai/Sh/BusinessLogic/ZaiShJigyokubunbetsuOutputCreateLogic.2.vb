' Builds the table data behind the sales-by-business summary sheet (1) of the consumption-tax
' output. CreateJigyoGokei1DataSet returns a fresh DataSet whose single table defines only
' columns: numbered slots 1 to 5 in each section, with rate labels, text companions and summary
' totals. JigyoGokeiDataCreate walks the tax-breakdown rows sorted by account and tax category. It
' merges each account's rows of one category group (sales, returns or bad debt) into one row of
' the caller's DataSet, and ends with a single totals row. The two functions share no fields, and
' each call keeps its running totals in locals, so calls do not affect one another.
Option Explicit On
Option Strict On

Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' ビジネスロジッククラス
''' </summary>
Partial Public Class ZaiShJigyokubunbetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数"
    '課税区分
    '課税売上(課税区分10～16)
    '返還等対価(課税区分20～26)


    ''消費税率区分

#End Region

#Region "事業別集計表作成"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 売上高＞事業別集計表(1)のデータテーブルを作成する。
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Function CreateJigyoGokei1DataSet() As DataSet

        ' Builds an empty single-table DataSet for summary sheet (1). Only the schema is set
        ' here; no rows are added.
        Dim jigyoGokei1DataSet As New DataSet

        ' The table gets an explicit name as well as being Tables(0), so a consumer can find it
        ' either way. The order of the Add calls below fixes each column's ordinal, which any
        ' reader that uses column indexes depends on.
        Dim jigyoGokei1DataTable As New DataTable("C_ZaiShJigyokubunbetsuOutputGokei1Data")
        '通番
        jigyoGokei1DataTable.Columns.Add("RenBan", GetType(Integer))

        'プレーン保持 ZeiritsuKbn
        jigyoGokei1DataTable.Columns.Add("ZeiritsuKbn", GetType(String))

        '見出し欄
        jigyoGokei1DataTable.Columns.Add("HeadNum1", GetType(Integer))
        ' HeadNum2 to HeadNum5 continue the HeadNum1 slot. Suffixes 1 to 5 recur in every section
        ' below, so slot n of one section lines up with slot n of the others.
        jigyoGokei1DataTable.Columns.Add("HeadNum2", GetType(Integer))
        jigyoGokei1DataTable.Columns.Add("HeadNum3", GetType(Integer))
        jigyoGokei1DataTable.Columns.Add("HeadNum4", GetType(Integer))
        jigyoGokei1DataTable.Columns.Add("HeadNum5", GetType(Integer))

        '内訳（上段）欄
        jigyoGokei1DataTable.Columns.Add("UchiwakeTitle", GetType(String))

        '課税売り上げ（上段）欄
        jigyoGokei1DataTable.Columns.Add("KazeiUriageNuki1", GetType(Decimal))
        ' Nuki and Komi columns alternate slot by slot (Nuki1, Komi1, Nuki2, ...), so inserting a
        ' column shifts the ordinal of everything after it.
        jigyoGokei1DataTable.Columns.Add("KazeiUriageKomi1", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageNuki2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageKomi2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageNuki3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageKomi3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageNuki4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageKomi4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageNuki5", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageKomi5", GetType(Decimal))

        '返還等対価（上段）欄
        jigyoGokei1DataTable.Columns.Add("Zeiritsu1", GetType(String))
        ' The returns section repeats the interleaved Nuki/Komi layout of the sales section, led
        ' by its own Zeiritsu1 label column.
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaNuki1", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaKomi1", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaNuki2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaKomi2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaNuki3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaKomi3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaNuki4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaKomi4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaNuki5", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaKomi5", GetType(Decimal))

        '課税売り上げ(下段)欄
        jigyoGokei1DataTable.Columns.Add("KazeiUriageZeinuki1", GetType(Decimal))
        ' The lower band keeps one Zeinuki column per slot and has no Komi partner, unlike the
        ' upper band.
        jigyoGokei1DataTable.Columns.Add("KazeiUriageZeinuki2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageZeinuki3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageZeinuki4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageZeinuki5", GetType(Decimal))

        '返還等対価（下段）欄
        jigyoGokei1DataTable.Columns.Add("Zeiritsu2", GetType(String))
        ' The lower returns band mirrors the lower sales band: one Zeinuki column per slot after
        ' the Zeiritsu2 label.
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaZeinuki1", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaZeinuki2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaZeinuki3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaZeinuki4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaikaZeinuki5", GetType(Decimal))

        '売上げ等の金額欄
        jigyoGokei1DataTable.Columns.Add("UriageZeigakuNuki1", GetType(Decimal))
        ' Sales tax amounts use the same alternating Nuki/Komi pattern, five slots, ten Decimal
        ' columns.
        jigyoGokei1DataTable.Columns.Add("UriageZeigakuKomi1", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageZeigakuNuki2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageZeigakuKomi2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageZeigakuNuki3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageZeigakuKomi3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageZeigakuNuki4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageZeigakuKomi4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageZeigakuNuki5", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageZeigakuKomi5", GetType(Decimal))

        '返還等対価に係る消費税額
        jigyoGokei1DataTable.Columns.Add("Zeiritsu3", GetType(String))
        ' Tax on returns repeats the Nuki/Komi pairing after its Zeiritsu3 label, matching the
        ' sales tax section slot for slot.
        jigyoGokei1DataTable.Columns.Add("HenkanZeigakuNuki1", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanZeigakuKomi1", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanZeigakuNuki2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanZeigakuKomi2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanZeigakuNuki3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanZeigakuKomi3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanZeigakuNuki4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanZeigakuKomi4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanZeigakuNuki5", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanZeigakuKomi5", GetType(Decimal))

        '課税売上げに係る消費税額
        jigyoGokei1DataTable.Columns.Add("Zeiritsu4", GetType(String))
        ' From this section on, each slot pairs a Decimal amount with a String column of the same
        ' number. This lets a slot carry text for display next to, or instead of, the figure.
        jigyoGokei1DataTable.Columns.Add("KazeiUriage1", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageText1", GetType(String))
        jigyoGokei1DataTable.Columns.Add("KazeiUriage2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageText2", GetType(String))
        jigyoGokei1DataTable.Columns.Add("KazeiUriage3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageText3", GetType(String))
        jigyoGokei1DataTable.Columns.Add("KazeiUriage4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageText4", GetType(String))
        jigyoGokei1DataTable.Columns.Add("KazeiUriage5", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("KazeiUriageText5", GetType(String))

        '貸倒回収に係る消費税額
        jigyoGokei1DataTable.Columns.Add("Zeiritsu5", GetType(String))
        ' Bad-debt recovery tax follows the amount-plus-text pattern, five pairs after the
        ' Zeiritsu5 label.
        jigyoGokei1DataTable.Columns.Add("Shohizei1", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("ShohizeiText1", GetType(String))
        jigyoGokei1DataTable.Columns.Add("Shohizei2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("ShohizeiText2", GetType(String))
        jigyoGokei1DataTable.Columns.Add("Shohizei3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("ShohizeiText3", GetType(String))
        jigyoGokei1DataTable.Columns.Add("Shohizei4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("ShohizeiText4", GetType(String))
        jigyoGokei1DataTable.Columns.Add("Shohizei5", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("ShohizeiText5", GetType(String))

        '売上割合
        jigyoGokei1DataTable.Columns.Add("Zeiritsu6", GetType(String))
        ' Sales ratio uses the same amount-plus-text pairs, so five Decimal and five String
        ' columns follow Zeiritsu6.
        jigyoGokei1DataTable.Columns.Add("UriageWariai1", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageWariaiText1", GetType(String))
        jigyoGokei1DataTable.Columns.Add("UriageWariai2", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageWariaiText2", GetType(String))
        jigyoGokei1DataTable.Columns.Add("UriageWariai3", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageWariaiText3", GetType(String))
        jigyoGokei1DataTable.Columns.Add("UriageWariai4", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageWariaiText4", GetType(String))
        jigyoGokei1DataTable.Columns.Add("UriageWariai5", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("UriageWariaiText5", GetType(String))

        '控除仕入割合
        jigyoGokei1DataTable.Columns.Add("Zeiritsu7", GetType(String))
        ' Unlike the three sections before it, deductible-purchase ratio has no text companion
        ' columns.
        jigyoGokei1DataTable.Columns.Add("KojoShiire1", GetType(Decimal))
        ' Only KojoShiire1 is Decimal; KojoShiire2 to 5 are Integer, so they hold whole
        ' numbers only.
        jigyoGokei1DataTable.Columns.Add("KojoShiire2", GetType(Integer))
        jigyoGokei1DataTable.Columns.Add("KojoShiire3", GetType(Integer))
        jigyoGokei1DataTable.Columns.Add("KojoShiire4", GetType(Integer))
        jigyoGokei1DataTable.Columns.Add("KojoShiire5", GetType(Integer))


        '集計欄
        jigyoGokei1DataTable.Columns.Add("SummaryTitle", GetType(String))
        ' The four totals columns hold one value per row, with no slot numbering, under the
        ' SummaryTitle caption.
        jigyoGokei1DataTable.Columns.Add("KazeiHyojun", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("Kashidaore", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("HenkanTaika", GetType(Decimal))
        jigyoGokei1DataTable.Columns.Add("Gokei", GetType(Decimal))

        ' A new row's Boolean cell starts as DBNull, not False, until something assigns it, so
        ' readers must expect DBNull here.
        jigyoGokei1DataTable.Columns.Add("DRetsuHantei", GetType(Boolean)) 'チューニング

        ' This is the DataSet's only table, so callers reach it as Tables(0).
        jigyoGokei1DataSet.Tables.Add(jigyoGokei1DataTable)

        ' Each call returns a new set with no rows, no primary key and no constraints, so the
        ' table accepts duplicate rows.
        Return jigyoGokei1DataSet

    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 売上高＞事業別集計表(1)のデータを作成する。
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Function JigyoGokeiDataCreate(ByVal shohizeiUchiwakeShukeiData As CZaiShohizeiUchiwakeShukeiInfoData, ByVal jigyoGokeiData As DataSet) As DataSet

        ' For each account this adds one row per range group (sales 10 to 16, returns 20 to
        ' 26, bad debt 37) and sums the four amounts per category into it. It then appends a
        ' totals row with Kbn 4. Rows go into the passed DataSet's first table, which is also
        ' the return value. zeiritsuML holds the rate label and is never reset per account.
        Dim zeiritsuML As String = String.Empty
        ' Used only once, for the totals row built after the account loop.
        Dim jigyoGokeiRow As DataRow
        ' A snapshot array of the whole input table, sorted once. The per-group Select calls later
        ' return separate arrays and never change it.
        Dim shohizeiUchiwakeShukeiRows() As CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow
        ' Declared outside the For because the loop body reassigns it; a VB For applies its step
        ' to the reassigned value.
        Dim i As Integer

        '課税区分別の合計
        Dim kazeiKbn11AGokei As Decimal = 0
        ' Running totals for category 11 over all accounts in this call. They are not reset per
        ' account, so they only ever grow.
        Dim kazeiKbn11BGokei As Decimal = 0
        Dim kazeiKbn11CGokei As Decimal = 0
        Dim kazeiKbn11DGokei As Decimal = 0
        Dim kazeiKbn12AGokei As Decimal = 0
        Dim kazeiKbn12BGokei As Decimal = 0
        Dim kazeiKbn12CGokei As Decimal = 0
        Dim kazeiKbn12DGokei As Decimal = 0
        Dim kazeiKbn13AGokei As Decimal = 0
        Dim kazeiKbn13BGokei As Decimal = 0
        Dim kazeiKbn13CGokei As Decimal = 0
        Dim kazeiKbn13DGokei As Decimal = 0
        Dim kazeiKbn14AGokei As Decimal = 0
        Dim kazeiKbn14BGokei As Decimal = 0
        Dim kazeiKbn14CGokei As Decimal = 0
        Dim kazeiKbn14DGokei As Decimal = 0
        ' The 15 and 16 sets work like the 11 set: each also takes its paired returns category, 25
        ' or 26.
        Dim kazeiKbn15AGokei As Decimal = 0
        Dim kazeiKbn15BGokei As Decimal = 0
        Dim kazeiKbn15CGokei As Decimal = 0
        Dim kazeiKbn15DGokei As Decimal = 0
        Dim kazeiKbn16AGokei As Decimal = 0
        Dim kazeiKbn16BGokei As Decimal = 0
        Dim kazeiKbn16CGokei As Decimal = 0
        Dim kazeiKbn16DGokei As Decimal = 0

        ' Fed by categories 10 and 20. They become the totals row's KazeiKbn10A to KazeiKbn10D.
        Dim vKingakuAGokei As Decimal = 0
        Dim vKingakuBGokei As Decimal = 0
        Dim vKingakuCGokei As Decimal = 0
        Dim vKingakuDGokei As Decimal = 0
        ' Fed only while a bad-debt group is being summed.
        Dim kazeiKbn37AGokei As Decimal = 0
        Dim kazeiKbn37BGokei As Decimal = 0
        Dim kazeiKbn37CGokei As Decimal = 0
        Dim kazeiKbn37DGokei As Decimal = 0
        ' Set in every branch that reaches the Select below, and the Else branch skips the rest of
        ' the pass, so a stale kbn is never written.
        Dim kbn As Integer
        ' Grand totals of every matched row of every category, bad debt included. The totals
        ' row's KingakuA to KingakuD come from these.
        Dim KingakuAGokei As Decimal = 0 '追加
        Dim KingakuBGokei As Decimal = 0 '追加
        Dim KingakuCGokei As Decimal = 0 '追加
        Dim KingakuDGokei As Decimal = 0 '追加

        ' Rebuilt with NewRow for each group, so no account row is shared or reused between
        ' groups.
        Dim jigyoGokeiKamokuRow As DataRow
        ' A VB For evaluates its upper bound once, so jumps in i never change where the loop
        ' stops.
        Dim shohizeiUchiwakeShukeiRowsMaxIndex As Integer
        ' DataTable.Select returns DataRow(). Under Option Strict On the cast to the typed row
        ' array must be explicit, and it succeeds because the typed table holds rows of that typed
        ' class.
        Dim shohizeiUchiwakeShukeiKamokuRows() As CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow

        '消費税率追加
        Dim ZeiritsuMiddle As String = String.Empty

        ' Sorting by KamokuCodeChar and then KazeiKbn keeps each account's rows of one range
        ' group together. The skip at the end of the loop relies on the rows matched for an
        ' account following position i in this order.
        shohizeiUchiwakeShukeiRows = CType(shohizeiUchiwakeShukeiData.C_ZaiShohizeiUchiwakeShukeiInfo.Select("", "KamokuCodeChar ASC, KazeiKbn ASC"), CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow())
        ' This is -1 when there are no rows. The loop body then never runs, and only the
        ' totals row is added, with zero amounts and empty rate fields.
        shohizeiUchiwakeShukeiRowsMaxIndex = shohizeiUchiwakeShukeiRows.Length - 1


        ' Holds only the filter from the branch that ran on this pass. The Else branch leaves the
        ' old text, but it also skips the Select that would use it.
        Dim searchCondition As String = String.Empty

        '科目ID別データ
        For i = 0 To shohizeiUchiwakeShukeiRowsMaxIndex

            ' The row at i only picks the range group; all rows of that account in the group
            ' are then fetched at once. The lower bound 10 is written inline.
            If (10 <= shohizeiUchiwakeShukeiRows(i).KazeiKbn AndAlso shohizeiUchiwakeShukeiRows(i).KazeiKbn <= KazeiKubunKazeiUriageMax) Then
                ' DataTable filter expression. KamokuCode is inserted unquoted, so it compares
                ' as a number.
                searchCondition = String.Format("KamokuCode = {0} AND {1} <= KazeiKbn AND KazeiKbn <= {2} ", shohizeiUchiwakeShukeiRows(i).KamokuCode, 10, KazeiKubunKazeiUriageMax)
                ' Example: a row with category 12 lands here, and the filter picks every
                ' sales-range row of that KamokuCode, such as categories 11, 12 and 14, into one
                ' Kbn 1 row.
                kbn = 1
            ElseIf (KazeiKubunHenkanNoTaikaMin <= shohizeiUchiwakeShukeiRows(i).KazeiKbn AndAlso shohizeiUchiwakeShukeiRows(i).KazeiKbn <= KazeiKubunHenkanNoTaikaMax) Then
                ' Unlike the sales branch, both bounds come from named constants.
                searchCondition = String.Format("KamokuCode = {0} AND {1} <= KazeiKbn AND KazeiKbn <= {2} ", shohizeiUchiwakeShukeiRows(i).KamokuCode, KazeiKubunHenkanNoTaikaMin, KazeiKubunHenkanNoTaikaMax)
                ' A returns group becomes a single Kbn 2 row, even when it spans several return
                ' categories.
                kbn = 2
            ElseIf shohizeiUchiwakeShukeiRows(i).KazeiKbn = KazeiKubunKashidaore Then
                ' The filter matches only category 37. An account's rows with any other
                ' category outside the two ranges are skipped and never summed.
                searchCondition = String.Format("KamokuCode = {0} AND KazeiKbn = {1} ", shohizeiUchiwakeShukeiRows(i).KamokuCode, KazeiKubunKashidaore)
                ' Bad debt has one category, so its group holds only that account's category-37
                ' rows.
                kbn = 3
            Else
                ' Continue For takes the normal step of one, so the unmatched row adds nothing to
                ' any cell or total.
                Continue For
            End If
            ' Sorted by KazeiKbn, so element 0 has the lowest category. Its rate and header
            ' fields label the whole row.
            shohizeiUchiwakeShukeiKamokuRows = CType(shohizeiUchiwakeShukeiData.C_ZaiShohizeiUchiwakeShukeiInfo.Select(searchCondition, "KazeiKbn ASC"), CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow())

            ' With no match, no row is added and i advances by one only.
            If 0 < shohizeiUchiwakeShukeiKamokuRows.Length Then
                ' Other rows in the group may carry a different ZeiritsuKbn. Their amounts are
                ' still summed, but only element 0's code labels the row.
                ZeiritsuMiddle = shohizeiUchiwakeShukeiKamokuRows(0).ZeiritsuKbn
                '表示する消費税率の判定
                Select Case ZeiritsuMiddle
                    ' With no Case Else, an unlisted code leaves zeiritsuML as it was. Example:
                    ' account A with "3" then account B with "9" gives B the label "8.0%", while
                    ' B's ZeiritsuKbn stays "9".
                    Case "1"
                        zeiritsuML = "3.0%"
                    Case "2"
                        zeiritsuML = "5.0%"
                    Case "3"
                        zeiritsuML = "8.0%"
                    Case "4"
                        ' The prefix tells code 4 apart from code 3, which also shows 8.0%.
                        zeiritsuML = "軽8.0%"
                    Case "5"
                        zeiritsuML = "10.0%"
                End Select

                ' Tables(0) of the passed set must have these columns: KamokuCode,
                ' KamokuNaibuID, HyojiName, KazeiKbn, Zeiritsu, ZeiritsuKbn, Kbn, KazeiKbn10A
                ' to 37D and KingakuA to D. DataRow.Item throws ArgumentException on a missing
                ' column name. A new row's cells start as DBNull unless the column has a
                ' default.
                jigyoGokeiKamokuRow = jigyoGokeiData.Tables(0).NewRow()

                ' The filter makes KamokuCode equal on every matched row. KamokuNaibuID and
                ' HyojiName are read from element 0 only.
                jigyoGokeiKamokuRow.Item("KamokuCode") = shohizeiUchiwakeShukeiKamokuRows(0).KamokuCode
                jigyoGokeiKamokuRow.Item("KamokuNaibuID") = shohizeiUchiwakeShukeiKamokuRows(0).KamokuNaibuID
                jigyoGokeiKamokuRow.Item("HyojiName") = shohizeiUchiwakeShukeiKamokuRows(0).HyojiName
                ' This is the group's lowest category. Example: rows of categories 13 and 11 give
                ' 11, because of the KazeiKbn ASC sort.
                jigyoGokeiKamokuRow.Item("KazeiKbn") = shohizeiUchiwakeShukeiKamokuRows(0).KazeiKbn
                jigyoGokeiKamokuRow.Item("Zeiritsu") = zeiritsuML
                ' The raw code is stored beside its label, so a reader can branch on the code
                ' instead of parsing the text.
                jigyoGokeiKamokuRow.Item("ZeiritsuKbn") = ZeiritsuMiddle
                ' Kbn 1 is sales, 2 is returns and 3 is bad debt; the totals row uses 4.
                jigyoGokeiKamokuRow.Item("Kbn") = kbn

                ' All rows here come from one range, so paired codes such as 11 and 21 never
                ' appear together and the shared column set is unambiguous. Suffixes A to D
                ' take ZeinukiTorihikiKingaku, ZeinukiTorihikiShohizei, ZeikomiTorihikiKingaku
                ' and ZeikomiTorihikiFurikaeShohizei, in that order.
                For j As Integer = 0 To shohizeiUchiwakeShukeiKamokuRows.Length - 1

                    ' Each Case names a sales code and its returns partner. A group holds rows of
                    ' only one side, so one pair of names serves both.
                    Select Case shohizeiUchiwakeShukeiKamokuRows(j).KazeiKbn
                        ' Totals for categories 10 and 20 go to vKingaku*Gokei rather than to
                        ' a kazeiKbn10 set.
                        Case 10, 20
                            ' The cell is read back through NullReplace.NDec before adding, so
                            ' several rows of the same category in one group accumulate in the
                            ' same cell.
                            jigyoGokeiKamokuRow.Item("KazeiKbn10A") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn10A")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn10B") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn10B")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            jigyoGokeiKamokuRow.Item("KazeiKbn10C") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn10C")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn10D") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn10D")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                            ' The call-level totals take the same four values as the row cells, so
                            ' the totals row's 10A equals the sum of every account row's 10A.
                            vKingakuAGokei = vKingakuAGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            vKingakuBGokei = vKingakuBGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            vKingakuCGokei = vKingakuCGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            vKingakuDGokei = vKingakuDGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                        Case 11, 21
                            ' Example: two category-11 rows with A of 300 and 200 leave
                            ' KazeiKbn11A at 500 on this account's row.
                            jigyoGokeiKamokuRow.Item("KazeiKbn11A") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn11A")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn11B") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn11B")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            jigyoGokeiKamokuRow.Item("KazeiKbn11C") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn11C")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn11D") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn11D")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                            ' The row cell covers one account, but this total spans every account
                            ' summed so far in the call.
                            kazeiKbn11AGokei = kazeiKbn11AGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            kazeiKbn11BGokei = kazeiKbn11BGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            kazeiKbn11CGokei = kazeiKbn11CGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            kazeiKbn11DGokei = kazeiKbn11DGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                        Case 12, 22
                            ' Category 12 and its partner 22 follow the same four-cell accumulate
                            ' and call-level add as the 11 case.
                            jigyoGokeiKamokuRow.Item("KazeiKbn12A") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn12A")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn12B") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn12B")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            jigyoGokeiKamokuRow.Item("KazeiKbn12C") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn12C")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn12D") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn12D")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                            kazeiKbn12AGokei = kazeiKbn12AGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            kazeiKbn12BGokei = kazeiKbn12BGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            kazeiKbn12CGokei = kazeiKbn12CGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            kazeiKbn12DGokei = kazeiKbn12DGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                        Case 13, 23
                            ' Categories 13 and 23 use the same pattern, so only the cell names
                            ' and total variables change from case to case.
                            jigyoGokeiKamokuRow.Item("KazeiKbn13A") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn13A")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn13B") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn13B")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            jigyoGokeiKamokuRow.Item("KazeiKbn13C") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn13C")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn13D") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn13D")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                            kazeiKbn13AGokei = kazeiKbn13AGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            kazeiKbn13BGokei = kazeiKbn13BGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            kazeiKbn13CGokei = kazeiKbn13CGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            kazeiKbn13DGokei = kazeiKbn13DGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                        Case 14, 24
                            ' Categories 14 and 24, same pattern.
                            jigyoGokeiKamokuRow.Item("KazeiKbn14A") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn14A")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn14B") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn14B")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            jigyoGokeiKamokuRow.Item("KazeiKbn14C") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn14C")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn14D") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn14D")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                            kazeiKbn14AGokei = kazeiKbn14AGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            kazeiKbn14BGokei = kazeiKbn14BGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            kazeiKbn14CGokei = kazeiKbn14CGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            kazeiKbn14DGokei = kazeiKbn14DGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                        Case 15, 25
                            ' Categories 15 and 25, same pattern.
                            jigyoGokeiKamokuRow.Item("KazeiKbn15A") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn15A")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn15B") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn15B")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            jigyoGokeiKamokuRow.Item("KazeiKbn15C") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn15C")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn15D") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn15D")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                            kazeiKbn15AGokei = kazeiKbn15AGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            kazeiKbn15BGokei = kazeiKbn15BGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            kazeiKbn15CGokei = kazeiKbn15CGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            kazeiKbn15DGokei = kazeiKbn15DGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                        Case 16, 26
                            ' Categories 16 and 26, same pattern. A matched category outside every
                            ' Case adds only to the Kingaku cells after the Select.
                            jigyoGokeiKamokuRow.Item("KazeiKbn16A") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn16A")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn16B") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn16B")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            jigyoGokeiKamokuRow.Item("KazeiKbn16C") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn16C")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn16D") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn16D")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                            kazeiKbn16AGokei = kazeiKbn16AGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            kazeiKbn16BGokei = kazeiKbn16BGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            kazeiKbn16CGokei = kazeiKbn16CGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            kazeiKbn16DGokei = kazeiKbn16DGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                        ' Reached only from the bad-debt group, since no range group contains
                        ' 37.
                        Case KazeiKubunKashidaore
                            ' Category 37 has its own cell set and totals and shares none with the
                            ' sales or returns columns.
                            jigyoGokeiKamokuRow.Item("KazeiKbn37A") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn37A")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn37B") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn37B")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            jigyoGokeiKamokuRow.Item("KazeiKbn37C") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn37C")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            jigyoGokeiKamokuRow.Item("KazeiKbn37D") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KazeiKbn37D")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                            kazeiKbn37AGokei = kazeiKbn37AGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                            kazeiKbn37BGokei = kazeiKbn37BGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                            kazeiKbn37CGokei = kazeiKbn37CGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                            kazeiKbn37DGokei = kazeiKbn37DGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei

                    End Select
                    ' This runs for every matched row, whatever its category, so KingakuA to D
                    ' hold the row's total over all its categories. Example: rows with
                    ' category 11 and A=1000 and category 13 and A=500 give KazeiKbn11A=1000,
                    ' KazeiKbn13A=500 and KingakuA=1500.
                    jigyoGokeiKamokuRow.Item("KingakuA") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KingakuA")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku
                    jigyoGokeiKamokuRow.Item("KingakuB") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KingakuB")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei
                    jigyoGokeiKamokuRow.Item("KingakuC") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KingakuC")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku
                    jigyoGokeiKamokuRow.Item("KingakuD") = NullReplace.NDec(jigyoGokeiKamokuRow.Item("KingakuD")) + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei
                    ' These totals take every matched row exactly once. Example: account rows with
                    ' KingakuA of 1500 and 700 give the totals row KingakuA 2200.
                    KingakuAGokei = KingakuAGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiKingaku '追加
                    KingakuBGokei = KingakuBGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeinukiTorihikiShohizei '追加
                    KingakuCGokei = KingakuCGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiKingaku '追加
                    KingakuDGokei = KingakuDGokei + shohizeiUchiwakeShukeiKamokuRows(j).ZeikomiTorihikiFurikaeShohizei '追加
                Next

                ' The row is added only after all its matched rows are summed.
                jigyoGokeiData.Tables(0).Rows.Add(jigyoGokeiKamokuRow)

                ' Skips the rows just summed; together with Next's own step, the loop resumes
                ' right after them. Example: at i=3 with 4 matched rows, i becomes 6 and the
                ' next pass reads row 7.
                i = i + (shohizeiUchiwakeShukeiKamokuRows.Length - 1)

            End If

        Next

        ' Totals row across all accounts. It carries no account fields such as KamokuCode or
        ' HyojiName.
        jigyoGokeiRow = jigyoGokeiData.Tables(0).NewRow()

        ' Kbn 4 marks the totals row apart from the account rows (1 to 3). Cells never assigned on
        ' it, such as KamokuCode, stay DBNull.
        jigyoGokeiRow.Item("Kbn") = 4
        ' Zeiritsu and ZeiritsuKbn are whatever the last summed account left, not a total.
        jigyoGokeiRow.Item("Zeiritsu") = zeiritsuML
        ' This pairs with the Zeiritsu label above. Both are empty only when no account was
        ' summed.
        jigyoGokeiRow.Item("ZeiritsuKbn") = ZeiritsuMiddle
        ' This matches the sum of every account row's KingakuA in this call, because both take the
        ' same values.
        jigyoGokeiRow.Item("KingakuA") = KingakuAGokei
        jigyoGokeiRow.Item("KingakuB") = KingakuBGokei
        jigyoGokeiRow.Item("KingakuC") = KingakuCGokei
        jigyoGokeiRow.Item("KingakuD") = KingakuDGokei

        ' Each KazeiKbn1xA total merges paired sales and return categories. For example, 11A
        ' holds both categories 11 and 21 from every account.
        jigyoGokeiRow.Item("KazeiKbn11A") = kazeiKbn11AGokei
        ' Categories 12 to 16 likewise hold their sales and returns partners together across all
        ' accounts.
        jigyoGokeiRow.Item("KazeiKbn12A") = kazeiKbn12AGokei
        jigyoGokeiRow.Item("KazeiKbn13A") = kazeiKbn13AGokei
        jigyoGokeiRow.Item("KazeiKbn14A") = kazeiKbn14AGokei
        jigyoGokeiRow.Item("KazeiKbn15A") = kazeiKbn15AGokei
        jigyoGokeiRow.Item("KazeiKbn16A") = kazeiKbn16AGokei
        ' The 10 cells come from the vKingaku totals, so 10 and 20 are merged the same way as 11
        ' and 21.
        jigyoGokeiRow.Item("KazeiKbn10A") = vKingakuAGokei
        ' Bad-debt totals stay separate from the merged sales and returns figures.
        jigyoGokeiRow.Item("KazeiKbn37A") = kazeiKbn37AGokei

        ' The B set follows the same order as the A set: 11 to 16, then 10, then 37.
        jigyoGokeiRow.Item("KazeiKbn11B") = kazeiKbn11BGokei
        jigyoGokeiRow.Item("KazeiKbn12B") = kazeiKbn12BGokei
        jigyoGokeiRow.Item("KazeiKbn13B") = kazeiKbn13BGokei
        jigyoGokeiRow.Item("KazeiKbn14B") = kazeiKbn14BGokei
        jigyoGokeiRow.Item("KazeiKbn15B") = kazeiKbn15BGokei
        jigyoGokeiRow.Item("KazeiKbn16B") = kazeiKbn16BGokei
        jigyoGokeiRow.Item("KazeiKbn10B") = vKingakuBGokei
        jigyoGokeiRow.Item("KazeiKbn37B") = kazeiKbn37BGokei

        ' The C set follows the A and B order, taking the tax-inclusive amount totals.
        jigyoGokeiRow.Item("KazeiKbn11C") = kazeiKbn11CGokei
        jigyoGokeiRow.Item("KazeiKbn12C") = kazeiKbn12CGokei
        jigyoGokeiRow.Item("KazeiKbn13C") = kazeiKbn13CGokei
        jigyoGokeiRow.Item("KazeiKbn14C") = kazeiKbn14CGokei
        jigyoGokeiRow.Item("KazeiKbn15C") = kazeiKbn15CGokei
        jigyoGokeiRow.Item("KazeiKbn16C") = kazeiKbn16CGokei
        jigyoGokeiRow.Item("KazeiKbn10C") = vKingakuCGokei
        jigyoGokeiRow.Item("KazeiKbn37C") = kazeiKbn37CGokei

        ' The D set completes the four-suffix pattern with the tax-inclusive transfer tax totals.
        jigyoGokeiRow.Item("KazeiKbn11D") = kazeiKbn11DGokei
        jigyoGokeiRow.Item("KazeiKbn12D") = kazeiKbn12DGokei
        jigyoGokeiRow.Item("KazeiKbn13D") = kazeiKbn13DGokei
        jigyoGokeiRow.Item("KazeiKbn14D") = kazeiKbn14DGokei
        jigyoGokeiRow.Item("KazeiKbn15D") = kazeiKbn15DGokei
        jigyoGokeiRow.Item("KazeiKbn16D") = kazeiKbn16DGokei
        jigyoGokeiRow.Item("KazeiKbn10D") = vKingakuDGokei
        jigyoGokeiRow.Item("KazeiKbn37D") = kazeiKbn37DGokei

        ' Each call adds exactly one totals row, and it is the last row the call appends, after
        ' any rows already in the table.
        jigyoGokeiData.Tables(0).Rows.Add(jigyoGokeiRow)


        ' Returns the same DataSet that was passed in, now with the account rows and the
        ' totals row appended.
        Return jigyoGokeiData

    End Function

#End Region


End Class
