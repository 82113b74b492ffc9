' Builds a Hashtable of amounts for a grid of 15 columns (A–O) by 23 rows from per-cell reference
' settings, keying each configured cell as column letter plus row number. The public method first
' resolves the month-number range and date bounds through two helpers, then loads the report item,
' account, balance and settings datasets once. For each cell it reads the setting type from the
' first matching settings row and dispatches to one of three paths: journal-entry totals fetched
' through the data-access layer, a single balance column, or the difference between two balance
' columns. These paths share the settings DataView and the report, account and balance
' DefaultViews by overwriting RowFilter in place, so the order of calls matters and methods that
' narrow a caller's filter restore it before returning. Balance amounts are signed row by row: a
' sign column value of "M" subtracts the amount, and anything else adds it.
Imports System.Text
Imports System.Data.SqlClient


Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess

''' -----------------------------------------------------------------------------
''' <summary>
''' 決算報告書ロジッククラス
''' </summary>
''' <remarks>
''' </remarks>
''' <history>
''' </history>
''' -----------------------------------------------------------------------------
<Logging()> _
Public Class ZaiKsKessanHokokushoLogic
    Inherits BusinessLogicBase
#Region "株主資本項目内訳データセット作成処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 株主資本内訳データセットの作成処理
    ''' </summary>
    ''' <returns>株主資本内訳データセットの情報</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Function KabunushiShihonInnyo( _
        ByVal userContext As UserContextData, _
        ByVal kessanKbn As Integer, _
        ByVal fromOutputMonth As Integer, _
        ByVal toOutputMonth As Integer) As Hashtable

        ' Checked before anything else because every later step reads JimushoID or
        ' Komonsaki.NaibuID from the context.
        If (userContext Is Nothing) Then
            Throw New Pap05Exception("ユーザーコンテキストが不正です。")
        End If

        '────────────────────────
        '　変数宣言・型定義
        '────────────────────────
        Dim KabunushiInyoDac As ZaiKabunushiInyoSetteiDac
        Dim KabunushiInyoDs As ZaiKabunushiInyoSetteiData
        Dim KessanHokokushoDs As DataSet
        Dim KamokuZandakaDs As CZaiKamokuZandakaData
        Dim GokeiKamokuZandakaDs As CZaiGokeiKamokuZandakaData
        Dim kanjyokamokuDac As ZaiKanjoKamokuDac
        Dim kanjyokamokuDs As ZaiKanjoKamokuData
        Dim kessanDac As ZaiKsKessanHokokushoDac
        Dim KabunushiInyoView As DataView

        Dim KamokuZandakaLogic As ZaiFw2ZandakaLogic

        Dim FromTsuki As System.DateTime
        Dim TsukisuFrom As Integer
        Dim TsukisuTo As Integer
        Dim ChushutsuTsuki As System.DateTime
        Dim KessanHokokushoInnyo As New Hashtable
        Dim ChushutsuTsukiFrom As Hashtable
        Dim ChushutsuTsukiTo As Hashtable

        TsukisuFrom = -1
        FromTsuki = Nothing

        ' Start of the range: for kessanKbn 0 or 1, TsukisuFrom is fixed at 1; otherwise it is the
        ' month number whose Tsuki equals fromOutputMonth. KikanFrom is the period start of the
        ' first month, from that point on in SortNumber order, that has entry input.
        ChushutsuTsukiFrom = Me.GetChushutsuTsukiFrom(userContext, fromOutputMonth, kessanKbn)
        ' A Hashtable returns Nothing for a missing key, and that converts to 0 here; TsukisuFrom
        ' can only be missing when kessanKbn is not 0 or 1 and no month matches fromOutputMonth.
        TsukisuFrom = ChushutsuTsukiFrom("TsukisuFrom")
        ' KikanFrom is absent from the table when no month from the starting point onward has
        ' entry input, and the conversion then receives Nothing.
        FromTsuki = CDate(ChushutsuTsukiFrom("KikanFrom"))

        TsukisuTo = -1
        ChushutsuTsuki = Nothing

        ' End of the range: the month number and closing date of toOutputMonth when kessanKbn is
        ' 2, otherwise of fromOutputMonth; a month without entry input gets the constant date set
        ' in GetChushutsuTsukiTo as KikanTo.
        ChushutsuTsukiTo = Me.GetChushutsuTsukiTo(userContext, kessanKbn, fromOutputMonth, toOutputMonth)
        TsukisuTo = ChushutsuTsukiTo("TsukisuTo")
        ChushutsuTsuki = CDate(ChushutsuTsukiTo("KikanTo"))


        '「決算報告書」情報を取得します。
        kessanDac = New ZaiKsKessanHokokushoDac
        ' Loaded once and reused for every cell; its first table supplies the report items matched
        ' by YosoShikibetsuID or ColumnID, together with the YosoKbn prefixes used to reach
        ' accounts and balances.
        KessanHokokushoDs = kessanDac.SelectInfo(userContext.JimushoID, Nothing, Nothing, 0)

        '「勘定科目」情報を取得します。
        kanjyokamokuDac = New ZaiKanjoKamokuDac
        kanjyokamokuDs = _
            CType(kanjyokamokuDac.SelectInfoShiyoKbn( _
                userContext.JimushoID, userContext.Komonsaki.NaibuID, 1, Nothing, Nothing, 0), _
            ZaiKanjoKamokuData)

        '勘定科目残高情報を取得します。
        KamokuZandakaLogic = New ZaiFw2ZandakaLogic
        ' Per-account balances, read with the TotalSeifuKbn sign column, serve ZandakaKbn "2"; the
        ' total-level set loaded next is read with SeifuKbn and serves ZandakaKbn "1". Both are
        ' read by the column names KishuZandaka and Zandaka followed by a month number.
        KamokuZandakaDs = KamokuZandakaLogic.GetKamokuZandakaInfo(userContext, 1, Nothing, Nothing, 0)
        GokeiKamokuZandakaDs = KamokuZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)

        '株主資本内訳設定情報を取得します。
        KabunushiInyoDac = New ZaiKabunushiInyoSetteiDac
        ' Each settings row belongs to one grid cell through ColumnID and RowID; several rows may
        ' share a cell, and the helpers aggregate all of them.
        KabunushiInyoDs = _
            CType(KabunushiInyoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiKabunushiInyoSetteiData)

        Dim i, j As Integer
        ' 15 columns by 23 rows gives at most 345 cells. Each key is the letter followed by the
        ' number, e.g. "C12"; a letter-number pair yields only one key, so Add never meets a
        ' duplicate.
        Dim ColumnIDs() As String = {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O"}
        Dim RowIDs() As Integer = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23}

        ' This DefaultView is shared with every helper below. They add conditions to the cell
        ' filter and put it back, so the filter set in the loop stays in force across all calls
        ' made for one cell.
        KabunushiInyoView = KabunushiInyoDs.M_ZaiKabunushiInyoSettei.DefaultView

        For i = 0 To ColumnIDs.Length - 1

            For j = 0 To RowIDs.Length - 1

                '残高情報を参照するフィルタを設定します。
                KabunushiInyoView.RowFilter = "ColumnID = '" + ColumnIDs(i) + "' AND RowID = " + RowIDs(j).ToString
                ' The default of 0 means a cell whose first settings row has an unrecognised
                ' InyoSetteiShurui is still added, with the value 0.
                Dim StartYear As Decimal = 0

                Dim KabunushiInyoRow As ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow
                ' Cells with no settings row get no key at all, so a missing key, not a zero,
                ' marks an unconfigured cell.
                If KabunushiInyoView.Count > 0 Then
                    KabunushiInyoRow = CType(KabunushiInyoView.Item(0).Row, ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow)

                    ' Only the first matching row chooses the aggregation type, but the chosen
                    ' helper then walks every row under the cell filter.
                    Select Case KabunushiInyoRow.InyoSetteiShurui

                        ' Journal-entry totals are summed in two passes over the same period,
                        ' FromTsuki to ChushutsuTsuki. The first pass takes rows with
                        ' FukusuSetteiKetsugoKbn '1' and combines them into one query; the second
                        ' takes rows where that column is NULL and queries each row on its own.
                        Case "0"
                            '証票対象金額
                            StartYear = Me.GetShiwakeInyo(userContext, KessanHokokushoDs, KabunushiInyoView, kanjyokamokuDs, kessanKbn, fromOutputMonth, FromTsuki, ChushutsuTsuki, False)

                            StartYear = StartYear + Me.GetShiwakeInyo(userContext, KessanHokokushoDs, KabunushiInyoView, kanjyokamokuDs, kessanKbn, fromOutputMonth, FromTsuki, ChushutsuTsuki, True)

                        ' Opening balance: with TsukisuFrom 1 the helper reads KishuZandaka, and
                        ' with TsukisuFrom 4 it reads Zandaka3, the column for the month before
                        ' the start.
                        Case "1"
                            '期首残高
                            StartYear = Me.GetKiZandaka(KessanHokokushoDs, KabunushiInyoView, KamokuZandakaDs, GokeiKamokuZandakaDs, TsukisuFrom, True)

                        ' Closing balance: read from the column for TsukisuTo itself, e.g.
                        ' Zandaka6 when TsukisuTo is 6.
                        Case "2"
                            '期末残高
                            StartYear = Me.GetKiZandaka(KessanHokokushoDs, KabunushiInyoView, KamokuZandakaDs, GokeiKamokuZandakaDs, TsukisuTo, False)

                        ' Closing balance at TsukisuTo minus the balance before TsukisuFrom,
                        ' summed over all rows of the cell.
                        Case "3"
                            '残高増減差額
                            StartYear = Me.GetZandakaZogenSagaku(KessanHokokushoDs, KabunushiInyoView, KamokuZandakaDs, GokeiKamokuZandakaDs, TsukisuFrom, TsukisuTo)

                    End Select
                    '戻り値hashtable に追加
                    KessanHokokushoInnyo.Add(ColumnIDs(i) & RowIDs(j), StartYear)
                End If

            Next

        Next

        ' Clears the cell filter, so the shared settings view is left unfiltered once the grid is
        ' done.
        KabunushiInyoView.RowFilter = ""


        '処理を正常に終了する。
        Return KessanHokokushoInnyo

    End Function

#Region "Private　株主資本内訳共通"
    ''' <summary>
    ''' Months are walked in SortNumber order, and the number of entries in the Hashtable acts as
    ''' the loop's state. Once TsukisuFrom is present, the first month with ShiwakeInputUmu True
    ''' supplies KikanFrom and the walk ends.
    ''' </summary>
    Private Function GetChushutsuTsukiFrom( _
        ByVal userContext As UserContextData, _
        ByVal fromOutputMonth As Integer, _
        ByVal kessanKbn As Integer) As Hashtable

        Dim ChushutsuTsuki As New Hashtable
        Dim ZaiFwTsukisuCalcLogic As ZaiFwTsukisuCalcLogic
        Dim TsukisuInfo As CZaiTsukisuData
        Dim TsukisuInfoView As DataView
        Dim ReturnTsukisu As Integer

        ZaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
        TsukisuInfo = ZaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 1)

        TsukisuInfoView = TsukisuInfo.C_ZaiTsukisu.DefaultView

        ReturnTsukisu = fromOutputMonth

        TsukisuInfoView.Sort = "SortNumber"

        ' For kessanKbn 0 or 1 the start is month number 1, and the loop only searches for the
        ' first month with entry input. For any other value the loop must first find the month
        ' whose Tsuki equals fromOutputMonth.
        If kessanKbn = 0 Or kessanKbn = 1 Then
            ChushutsuTsuki.Add("TsukisuFrom", 1)
        End If

        For i As Integer = 0 To TsukisuInfoView.Count - 1
            With CType(TsukisuInfoView(i).Row, CZaiTsukisuData.C_ZaiTsukisuRow)
                '入力期間From（証票対象期間）取得
                If ChushutsuTsuki.Count = 1 Then
                    '決算月でループ　証票入力有の最大まで
                    '←決算月の証票入力なしの場合
                    If .ShiwakeInputUmu = False Then
                        ' Months without entry input are skipped, so KikanFrom comes from the next
                        ' month in sort order that has input.
                        Continue For
                    Else
                        ChushutsuTsuki.Add("KikanFrom", .KikanFrom)
                        Exit For
                    End If

                Else
                    '証票入力対象のTsukiをループ
                    If .Tsuki = ReturnTsukisu Then
                        ' Example: if fromOutputMonth 5 matches a row with Tsukisu 2, TsukisuFrom
                        ' becomes 2. If that month has no entry input, the Count is now 1, so
                        ' later months go through the first branch and the first one with input
                        ' supplies KikanFrom.
                        ChushutsuTsuki.Add("TsukisuFrom", .Tsukisu)
                        '証票入力無の場合は、入力期間Fromは空
                        '　【例】F5-T4, F6-T4 等の場合の残高は期末
                        '　↑の条件は、TデータのカラムTの月別ループで該当
                        If .ShiwakeInputUmu = True Then
                            ChushutsuTsuki.Add("KikanFrom", .KikanFrom)
                            Exit For
                        End If
                    End If
                End If

            End With
        Next
        ' When no month qualifies, KikanFrom is left out of the table. For kessanKbn other than 0
        ' or 1, TsukisuFrom may be left out as well.
        Return ChushutsuTsuki

    End Function

    ''' <summary>
    ''' Unlike the From helper, both keys are always added, for the single month that ends the
    ''' range.
    ''' </summary>
    Private Function GetChushutsuTsukiTo( _
        ByVal userContext As UserContextData, _
        ByVal kessanKbn As Integer, _
        ByVal fromOutputMonth As Integer, _
        ByVal toOutputMonth As Integer) As Hashtable

        Dim ChushutsuTsuki As New Hashtable
        Dim ZaiFwTsukisuCalcLogic As ZaiFwTsukisuCalcLogic
        Dim ReturnTsukisu As Integer
        Dim ReturnTsuki As System.DateTime

        ZaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
        ReturnTsukisu = -1
        ReturnTsuki = Nothing

        '決算報告書-□計算対象の月から、処理対象の月を取得
        Dim strOutputMonth As Integer = -1

        ' kessanKbn 2 ends at toOutputMonth. kessanKbn 0 or 1 ends at fromOutputMonth, which pairs
        ' with the fixed start at month number 1. Any other value leaves -1 to be converted.
        If kessanKbn = 2 Then
            strOutputMonth = toOutputMonth
        ElseIf kessanKbn = 0 Or kessanKbn = 1 Then
            strOutputMonth = fromOutputMonth

        End If

        ReturnTsukisu = ZaiFwTsukisuCalcLogic.ConvertTsukiToTsukisu( _
                userContext, 1, strOutputMonth)

        '証票入力有の場合　ZaiFwTsukisuCalcLogic.GetTsukiToDateを使う
        '証票入力無の場合　日付は1900年1月1日とします。
        If Not ZaiFwTsukisuCalcLogic.HasShiwakeTsukiInputCheck(userContext, 1, strOutputMonth) Then
            ' A month without entry input gets this constant date instead of a closing date from
            ' GetTsukiToDate; it reaches the journal queries as kikanTo.
            ReturnTsuki = New Date(1900, 1, 1)
        Else
            ReturnTsuki = ZaiFwTsukisuCalcLogic.GetTsukiToDate(userContext, 1, strOutputMonth)
        End If

        ChushutsuTsuki.Add("TsukisuTo", ReturnTsukisu)
        ChushutsuTsuki.Add("KikanTo", ReturnTsuki)

        Return ChushutsuTsuki

    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 証票情報からの該当科目の金額を合計する処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetShiwakeInyo( _
        ByVal userContext As UserContextData, _
        ByVal kessanHokokushoDs As DataSet, _
        ByVal kabunushiInyoView As DataView, _
        ByVal kanjokamokuData As ZaiKanjoKamokuData, _
        ByVal kessanKbn As Integer, _
        ByVal OutputMonth As Integer, _
        ByVal kikanFrom As DateTime, _
        ByVal kikanTo As DateTime, _
        ByVal FukusuSetteiNullKbn As Boolean _
        ) As Decimal

        '────────────────────────
        '　変数宣言
        '────────────────────────
        Dim returnValue As Decimal = 0
        ' The caller's cell filter is saved so this method can narrow it by FukusuSetteiKetsugoKbn
        ' and restore it at the end. The caller's second call, and the next cell, rely on getting
        ' the plain cell filter back.
        Dim KabunushiInyoFilter As String = kabunushiInyoView.RowFilter
        Dim KessanHokokushoView As DataView
        Dim KanjyokamokuView As DataView
        Dim KariKamokuWhere As StringBuilder = Nothing
        Dim KashiKamokuWhere As StringBuilder = Nothing
        Dim SeifuKbn As String = ""
        Dim kessanDac As ZaiKsKessanHokokushoDac

        KessanHokokushoView = kessanHokokushoDs.Tables(0).DefaultView
        KanjyokamokuView = kanjokamokuData.M_ZaiKanjoKamoku.DefaultView

        ' With False, rows with FukusuSetteiKetsugoKbn '1' have their fragments concatenated into
        ' two builders and queried once after the loop. With True, rows where that column is NULL
        ' are queried one by one inside the loop, and the builders stay Nothing and are never
        ' touched.
        If FukusuSetteiNullKbn = False Then
            kabunushiInyoView.RowFilter = _
                    KabunushiInyoFilter & " And FukusuSetteiKetsugoKbn = '1'"
            KariKamokuWhere = New StringBuilder("")
            KashiKamokuWhere = New StringBuilder("")
        Else
            kabunushiInyoView.RowFilter = _
                    KabunushiInyoFilter & " And FukusuSetteiKetsugoKbn IS NULL"
        End If

        '────────────────────────
        '　証票集計対象の決定
        '────────────────────────
        'フィルターをかけた行を全件参照する
        For i As Integer = 0 To kabunushiInyoView.Count - 1

            Dim KabunushiInyoRow As ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow = CType(kabunushiInyoView.Item(i).Row, ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow)

            Dim KariKamoku As String = ""
            Dim KashiKamoku As String = ""

            '科目の判定に応じて、WHERE句の作成を行う
            Select Case KabunushiInyoRow.KariKamokuKbn
                ' KariKamokuKbn '0' matches KariSettei against the report's YosoShikibetsuID, and
                ' '2' matches it against ColumnID; '1' and '3' leave the debit condition empty.
                Case "0"
                    KariKamoku = _
                            Me.GetShiwakeInyoSQL( _
                            KabunushiInyoRow, KessanHokokushoView, KanjyokamokuView, "YosoShikibetsuID", True)
                Case "1"
                    ' 行集計の処理は作成しない
                Case "2"
                    KariKamoku = _
                            Me.GetShiwakeInyoSQL( _
                            KabunushiInyoRow, KessanHokokushoView, KanjyokamokuView, "ColumnID", True)
                Case "3"
                    ' 空白の処理は作成しない
            End Select

            Select Case KabunushiInyoRow.KashiKamokuKbn
                ' The same choice for the credit side, using KashiKamokuKbn and KashiSettei.
                Case "0"
                    KashiKamoku = _
                            Me.GetShiwakeInyoSQL( _
                            KabunushiInyoRow, KessanHokokushoView, KanjyokamokuView, "YosoShikibetsuID", False)
                Case "1"
                    ' 行集計の処理は作成しない
                Case "2"
                    KashiKamoku = _
                            Me.GetShiwakeInyoSQL( _
                            KabunushiInyoRow, KessanHokokushoView, KanjyokamokuView, "ColumnID", False)
                Case "3"
                    ' 空白の処理は作成しない
            End Select

            ' Each non-empty fragment is appended followed by ' AND ' or ' OR ', taken from that
            ' row's IcchiKbn, so each row decides how it joins the next row's fragment. SeifuKbn
            ' ends up as the value of the last row in view order.
            If FukusuSetteiNullKbn = False Then
                If KariKamoku.Length > 0 Then
                    KariKamokuWhere.Append(KariKamoku)
                    If KabunushiInyoRow.KariIcchiKbn = "0" Then
                        KariKamokuWhere.Append(" AND ")
                    Else
                        KariKamokuWhere.Append(" OR ")
                    End If
                End If
                If KashiKamoku.Length > 0 Then
                    KashiKamokuWhere.Append(KashiKamoku)
                    If KabunushiInyoRow.KashiIcchiKbn = "0" Then
                        KashiKamokuWhere.Append(" AND ")
                    Else
                        KashiKamokuWhere.Append(" OR ")
                    End If
                End If
                SeifuKbn = KabunushiInyoRow.SeifuKbn
            Else
                ' When one side has no condition, a side whose IcchiKbn is '0' (built with <>) is
                ' dropped. When both IcchiKbn are '1' (built with =), both sides are dropped
                ' unless either KamokuKbn is '3'. Example: Kari '= 101' with KashiKamokuKbn '3'
                ' keeps the debit-only query, while KashiKamokuKbn '1' leaves nothing to query.
                If KariKamoku.Length = 0 OrElse _
                         KashiKamoku.Length = 0 Then
                    If KabunushiInyoRow.KariIcchiKbn.Equals("0") Then
                        KariKamoku = String.Empty
                    End If
                    If KabunushiInyoRow.KashiIcchiKbn.Equals("0") Then
                        KashiKamoku = String.Empty
                    End If
                    If KabunushiInyoRow.KariIcchiKbn.Equals("1") AndAlso _
                        KabunushiInyoRow.KashiIcchiKbn.Equals("1") AndAlso _
                        Not KabunushiInyoRow.KariKamokuKbn.Equals("3") AndAlso _
                        Not KabunushiInyoRow.KashiKamokuKbn.Equals("3") Then
                        KariKamoku = String.Empty
                        KashiKamoku = String.Empty
                    End If
                End If
                kessanDac = New ZaiKsKessanHokokushoDac
                ' A row left with no condition on either side adds nothing; otherwise the amount
                ' from the data-access call is added, using this row's SeifuKbn.
                If KariKamoku.Length > 0 Or KashiKamoku.Length > 0 Then
                    returnValue = returnValue + _
                        kessanDac.GetShiwakeDenpyoKingaku( _
                        userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                        KariKamoku, KashiKamoku, _
                        KabunushiInyoRow.SeifuKbn, _
                        kessanKbn, OutputMonth, kikanFrom, kikanTo, _
                        Nothing, Nothing, 0)
                End If
            End If
        Next

        ' In combined mode, if either builder is empty, the first row in view order decides what
        ' to drop. The IcchiKbn rules are the same as in the per-row case, but without the
        ' KamokuKbn '3' exception.
        If FukusuSetteiNullKbn = False Then
            If kabunushiInyoView.Count > 0 Then
                If KariKamokuWhere.Length = 0 OrElse _
                        KashiKamokuWhere.Length = 0 Then
                    Dim KabunushiInyoRow As ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow
                    KabunushiInyoRow = CType(kabunushiInyoView.Item(0).Row, ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow)
                    If KabunushiInyoRow.KariIcchiKbn.Equals("0") Then
                        ' Setting Length to 0 empties the StringBuilder.
                        KariKamokuWhere.Length = 0
                    End If
                    If KabunushiInyoRow.KashiIcchiKbn.Equals("0") Then
                        KashiKamokuWhere.Length = 0
                    End If
                    If KabunushiInyoRow.KariIcchiKbn.Equals("1") AndAlso _
                        KabunushiInyoRow.KashiIcchiKbn.Equals("1") Then
                        KariKamokuWhere.Length = 0
                        KashiKamokuWhere.Length = 0
                    End If
                End If
            End If
            kessanDac = New ZaiKsKessanHokokushoDac
            ' One query covers all combined rows, using the SeifuKbn taken from the last row.
            If KariKamokuWhere.Length > 0 Or KashiKamokuWhere.Length > 0 Then
                returnValue = returnValue + _
                    kessanDac.GetShiwakeDenpyoKingaku( _
                        userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                        KariKamokuWhere.ToString, KashiKamokuWhere.ToString(), _
                        SeifuKbn, _
                        kessanKbn, OutputMonth, kikanFrom, kikanTo, _
                        Nothing, Nothing, 0)
            End If
        End If


        ' Putting the saved filter back hands the plain cell filter to the caller for the second
        ' pass and for the next cell.
        kabunushiInyoView.RowFilter = KabunushiInyoFilter

        Return returnValue

    End Function

    ''' <summary>
    ''' Builds a parenthesised condition on t.KariKamokuNaibuID or t.KashiKamokuNaibuID. It lists
    ''' every account whose YosoKbn starts with the YosoKbn of a report item selected by
    ''' chushutsuCol, and returns an empty string when nothing matches.
    ''' </summary>
    Private Function GetShiwakeInyoSQL( _
        ByVal kabunushiInyoRow As ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow, _
        ByVal kessanHokokushoView As DataView, _
        ByVal kanjyokamokuView As DataView, _
        ByVal chushutsuCol As String, _
        ByVal kariFlg As Boolean) As String

        ' Both views are shared DefaultViews, so their filters are saved here and restored before
        ' returning.
        Dim KessanHokokushoFilter As String = kessanHokokushoView.RowFilter
        Dim kanjyokamokuFilter As String = kanjyokamokuView.RowFilter

        Dim KessanHokokushoRowFilter As String = ""

        '融資項目は勘定科目データセットからも選択するため、カラム名にフィルターをかけて勘定科目データセットの該当行を取得
        '（科目に対する優先を考慮し、融資項目は勘定科目か決算報告書の該当項目が1つになる）
        '取得した勘定科目コードに対する証票内訳を呼び出す。

        If kariFlg = True Then
            KessanHokokushoRowFilter = kabunushiInyoRow.KariSettei
        Else
            KessanHokokushoRowFilter = kabunushiInyoRow.KashiSettei
        End If

        ' Only report rows with KamokuKbn '0' are considered; the setting value is inserted into
        ' the filter as a quoted literal.
        kessanHokokushoView.RowFilter = _
            chushutsuCol & " = '" & KessanHokokushoRowFilter & "' AND " & _
            "KamokuKbn = '0'"

        Dim StringReturn As New StringBuilder
        Dim IcchiKbn As String = ""

        For i As Integer = 0 To kessanHokokushoView.Count - 1

            ' Prefix match: a report YosoKbn of '12' selects accounts whose YosoKbn begins with
            ' '12', such as '12' and '1203'.
            kanjyokamokuView.RowFilter = String.Concat("YosoKbn LIKE '", kessanHokokushoView.Item(i).Item("YosoKbn"), "*'")

            For j As Integer = 0 To kanjyokamokuView.Count - 1

                '該当行を格納
                Dim KanjyokamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = _
                    CType(kanjyokamokuView.Item(j).Row, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

                ' The first account opens the parenthesis, and every later one is preceded by a
                ' connector. With IcchiKbn '1' and accounts 101 and 102 the result is
                ' (t.KariKamokuNaibuID = 101 OR t.KariKamokuNaibuID = 102); with '0' the same
                ' accounts give <> joined by AND.
                If StringReturn.Length = 0 Then
                    StringReturn.Append("(")
                Else
                    If kariFlg = True Then
                        IcchiKbn = kabunushiInyoRow.KariIcchiKbn
                    Else
                        IcchiKbn = kabunushiInyoRow.KashiIcchiKbn
                    End If
                    If IcchiKbn = "0" Then
                        StringReturn.Append(" AND ")
                    Else
                        StringReturn.Append(" OR ")
                    End If
                End If
                If kariFlg = True Then
                    StringReturn.Append("t.KariKamokuNaibuID ")
                    IcchiKbn = kabunushiInyoRow.KariIcchiKbn
                Else
                    StringReturn.Append("t.KashiKamokuNaibuID ")
                    IcchiKbn = kabunushiInyoRow.KashiIcchiKbn
                End If
                If IcchiKbn = "0" Then
                    StringReturn.Append("<> ")
                ElseIf IcchiKbn = "1" Then
                    StringReturn.Append("= ")
                End If

                '科目集計区分単一の処理（一致）を追加
                IcchiKbn = ""
                StringReturn.Append(KanjyokamokuRow.KamokuNaibuID)

            Next

        Next
        ' The parenthesis is closed only when something was written, so an empty result stays
        ' empty and GetShiwakeInyo treats it as no condition.
        If StringReturn.Length > 0 Then
            StringReturn.Append(")")
        End If


        kessanHokokushoView.RowFilter = KessanHokokushoFilter
        kanjyokamokuView.RowFilter = kanjyokamokuFilter

        Return StringReturn.ToString

    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 残高情報を参照する処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetKiZandaka( _
        ByVal kessanHokokushoDs As DataSet, _
        ByVal kabunushiInyoView As DataView, _
        ByVal kamokuZandakaData As CZaiKamokuZandakaData, _
        ByVal gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData, _
        ByVal tsukisu As Integer, _
        ByVal kishuKbn As Boolean _
        ) As Decimal

        ' Sums over every settings row under the caller's cell filter. ZandakaKbn '1' reads the
        ' total-level balances through report YosoShikibetsuID, '2' reads the per-account balances
        ' through ColumnID, and '0' or any other value adds nothing.
        Dim returnValue As Decimal = 0
        Dim KabunushiInyoFilter As String = kabunushiInyoView.RowFilter

        'フィルターをかけた行を全件参照する
        For i As Integer = 0 To kabunushiInyoView.Count - 1

            Dim KabunushiInyoRow As ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow = CType(kabunushiInyoView.Item(i).Row, ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow)

            Select Case KabunushiInyoRow.ZandakaKbn

                Case "0"
                    ' 空白の処理は作成しない

                Case "1"
                    '決算報告書　参照項目での集計
                    returnValue = returnValue + Me.GetZandakaKingaku(kessanHokokushoDs, KabunushiInyoRow, gokeiKamokuZandakaData, tsukisu, False, kishuKbn)

                Case "2"
                    '勘定科目集計区分 単一　設定科目を勘定科目から取得する
                    returnValue = returnValue + Me.GetZandakaKingaku(kessanHokokushoDs, KabunushiInyoRow, kamokuZandakaData, tsukisu, True, kishuKbn)

                Case Else
                    ' 処理なし

            End Select
        Next

        kabunushiInyoView.RowFilter = KabunushiInyoFilter

        Return returnValue

    End Function

    ''' <summary>
    ''' Adds up one balance column across the balance rows whose YosoKbn starts with that of each
    ''' report item selected by ZandakaSettei, subtracting rows whose sign column is 'M'.
    ''' </summary>
    Private Function GetZandakaKingaku( _
        ByVal kessanHokokushoDs As DataSet, _
        ByVal kabunushiInyoRow As ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow, _
        ByVal ZandakaData As DataSet, _
        ByVal tsukisu As Integer, _
        ByVal kamokuFlg As Boolean, _
        ByVal kishuKbn As Boolean) As Decimal

        Dim tsukiZandaka As String
        Dim SettingSourceView As DataView
        Dim KamokuZandakaView As DataView
        Dim returnValue As Decimal = 0
        Dim SeifuKbn As String
        Dim kishuZandaka As Integer

        ' An opening balance uses the column of the previous month number: tsukisu 1 gives 0,
        ' which selects KishuZandaka, and tsukisu 4 gives Zandaka3. A closing balance uses tsukisu
        ' as is.
        If kishuKbn = True Then
            kishuZandaka = tsukisu - 1
        Else
            kishuZandaka = tsukisu
        End If

        tsukiZandaka = "Zandaka" & kishuZandaka.ToString

        'フィルターをかけた行を全件参照する
        SettingSourceView = kessanHokokushoDs.Tables(0).DefaultView
        KamokuZandakaView = ZandakaData.Tables(0).DefaultView
        SeifuKbn = String.Empty

        '決算報告書　参照項目での集計
        If kamokuFlg = False Then
            SettingSourceView.RowFilter = _
                        "YosoShikibetsuID = '" + kabunushiInyoRow.ZandakaSettei + _
                        "' AND KamokuKbn = '1'"
            SeifuKbn = "SeifuKbn"
        Else
            '勘定科目集計区分 単一　設定科目を勘定科目から取得する

            SettingSourceView.RowFilter = _
                        "ColumnID = '" + kabunushiInyoRow.ZandakaSettei + _
                        "' AND KamokuKbn = '0'"
            SeifuKbn = "TotalSeifuKbn"
        End If

        '決算報告書で絞った科目でループ
        For i As Integer = 0 To SettingSourceView.Count - 1
            '残高区分に応じたデータセットから、１にて絞った科目に対する該当行を抽出するフィルタを設定
            KamokuZandakaView.RowFilter = String.Concat("YosoKbn LIKE '", SettingSourceView.Item(i).Item("YosoKbn"), "*'")

            '該当区分の該当科目を全件取得し加算

            For j As Integer = 0 To KamokuZandakaView.Count - 1

                ' Index 0 reads KishuZandaka instead of a month column. Example: two matching rows
                ' of 500 and 200, where the second is 'M', give 300.
                If kishuZandaka = 0 Then
                    '期首残高
                    If NStr(KamokuZandakaView.Item(j).Item(SeifuKbn)) = "M" Then
                        returnValue = returnValue - NDec(KamokuZandakaView.Item(j).Item("KishuZandaka"))
                    Else
                        returnValue = returnValue + NDec(KamokuZandakaView.Item(j).Item("KishuZandaka"))
                    End If
                Else
                    If NStr(KamokuZandakaView.Item(j).Item(SeifuKbn)) = "M" Then
                        returnValue = returnValue - NDec(KamokuZandakaView.Item(j).Item(tsukiZandaka))
                    Else
                        returnValue = returnValue + NDec(KamokuZandakaView.Item(j).Item(tsukiZandaka))
                    End If
                End If
            Next
        Next

        Return returnValue

    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 残高増減差額を参照する処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetZandakaZogenSagaku( _
        ByVal kessanHokokushoDs As DataSet, _
        ByVal kabunushiInyoView As DataView, _
        ByVal kamokuZandakaData As CZaiKamokuZandakaData, _
        ByVal gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData, _
        ByVal tsukisuFrom As Integer, _
        ByVal tsukisuTo As Integer _
        ) As Decimal

        '────────────────────────
        '　変数宣言
        '────────────────────────
        Dim returnValue As Decimal = 0
        ' Index 0 accumulates the balance before the start and index 1 the balance at the end,
        ' across all settings rows of the cell.
        Dim ZandakaZogen() As Decimal = {0, 0}


        'フィルターをかけた行を全件参照する
        For i As Integer = 0 To kabunushiInyoView.Count - 1

            Dim KabunushiInyoRow As ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow = CType(kabunushiInyoView.Item(i).Row, ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow)

            Dim ZandakaSagaku() As Decimal = {0, 0}

            Select Case KabunushiInyoRow.ZandakaKbn
                ' tsukisuFrom - 1 is passed so the starting side reads the balance of the month
                ' before the range; tsukisuFrom 1 becomes 0 and reads KishuZandaka.
                Case "1"
                    '計数表 参照集計
                    ZandakaSagaku = _
                        Me.GetZogenSagaku(kessanHokokushoDs, KabunushiInyoRow, gokeiKamokuZandakaData, KabunushiInyoRow.ZandakaKbn, tsukisuFrom - 1, tsukisuTo)

                Case "2"
                    ZandakaSagaku = _
                        Me.GetZogenSagaku(kessanHokokushoDs, KabunushiInyoRow, kamokuZandakaData, KabunushiInyoRow.ZandakaKbn, tsukisuFrom - 1, tsukisuTo)

                Case Else
                    ' 処理なし
            End Select

            ZandakaZogen(0) += ZandakaSagaku(0)
            ZandakaZogen(1) += ZandakaSagaku(1)

        Next

        ' Example: TsukisuFrom 1 and TsukisuTo 6, with totals of 1000 at KishuZandaka and 1300 at
        ' Zandaka6, return 300; a decrease comes out negative.
        returnValue = ZandakaZogen(1) - ZandakaZogen(0)

        Return returnValue

    End Function

    ''' <summary>
    ''' Returns a two-element array holding the signed sums of the start column and the end column
    ''' for the balance rows tied to one settings row.
    ''' </summary>
    Private Function GetZogenSagaku( _
        ByVal kessanHokokushoDs As DataSet, _
        ByVal kabunushiInyoRow As ZaiKabunushiInyoSetteiData.M_ZaiKabunushiInyoSetteiRow, _
        ByVal ZandakaData As DataSet, _
        ByVal ZandakaKbn As String, _
        ByVal tsukisuFrom As Integer, _
        ByVal tsukisuTo As Integer) As Decimal()


        Dim FromZandaka As String
        Dim ToZandaka As String
        Dim SettingSourceView As DataView
        Dim KamokuZandakaView As DataView
        Dim ReturnValue As Decimal() = {0, 0}
        Dim TotalSeifuKbn As String

        FromZandaka = String.Empty
        ToZandaka = String.Empty

        ' Month number 0 maps to KishuZandaka, and any other n maps to the column Zandaka followed
        ' by n.
        If tsukisuFrom = 0 Then
            FromZandaka = "KishuZandaka"
        Else
            FromZandaka = "Zandaka" & (tsukisuFrom).ToString
        End If

        If tsukisuTo = 0 Then
            ToZandaka = "KishuZandaka"
        Else
            ToZandaka = "Zandaka" & (tsukisuTo).ToString
        End If


        'フィルターをかけた行を全件参照する
        SettingSourceView = kessanHokokushoDs.Tables(0).DefaultView
        KamokuZandakaView = ZandakaData.Tables(0).DefaultView
        TotalSeifuKbn = String.Empty

        '決算報告書　参照項目での集計
        If ZandakaKbn.Equals("1") Then
            ' ZandakaKbn '1' selects report rows with KamokuKbn '1' by YosoShikibetsuID, and '2'
            ' selects rows with KamokuKbn '0' by ColumnID; the caller passes only these two
            ' values.
            SettingSourceView.RowFilter = _
                        "YosoShikibetsuID = '" + kabunushiInyoRow.ZandakaSettei + _
                        "' AND KamokuKbn = '1'"
        ElseIf ZandakaKbn.Equals("2") Then
            '勘定科目集計区分 単一　設定科目を勘定科目から取得する

            SettingSourceView.RowFilter = _
                        "ColumnID = '" + kabunushiInyoRow.ZandakaSettei + _
                        "' AND KamokuKbn = '0'"
        End If

        ' The sign column is chosen by the dataset's type rather than by ZandakaKbn: SeifuKbn for
        ' the total-level set, TotalSeifuKbn otherwise.
        If TypeOf ZandakaData Is CZaiGokeiKamokuZandakaData Then
            TotalSeifuKbn = "SeifuKbn"
        Else
            TotalSeifuKbn = "TotalSeifuKbn"
        End If

        '決算報告書で絞った科目でループ
        For i As Integer = 0 To SettingSourceView.Count - 1
            '残高区分に応じたデータセットから、１にて絞った科目に対する該当行を抽出するフィルタを設定
            KamokuZandakaView.RowFilter = String.Concat("YosoKbn LIKE '", SettingSourceView.Item(i).Item("YosoKbn"), "*'")

            '該当区分の該当科目を全件取得し加算

            For j As Integer = 0 To KamokuZandakaView.Count - 1
                '該当科目の資債区分が赤の場合　マイナス計上
                If NStr(KamokuZandakaView.Item(j).Item(TotalSeifuKbn)) = "M" Then
                    ' Both columns of an 'M' row are subtracted, so the sign applies equally to
                    ' start and end, and the difference keeps the same sign convention.
                    ReturnValue(0) -= NDec(KamokuZandakaView.Item(j).Item(FromZandaka))
                    ReturnValue(1) -= NDec(KamokuZandakaView.Item(j).Item(ToZandaka))
                Else
                    ReturnValue(0) += NDec(KamokuZandakaView.Item(j).Item(FromZandaka))
                    ReturnValue(1) += NDec(KamokuZandakaView.Item(j).Item(ToZandaka))

                End If
            Next
        Next

        Return ReturnValue

    End Function
#End Region

#End Region


End Class
