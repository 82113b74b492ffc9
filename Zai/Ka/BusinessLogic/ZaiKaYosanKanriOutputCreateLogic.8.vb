' Two private helpers fill one output row, either from the first element of a looked-up source
' array or, when that array is empty, from the report-layout row alone. CopyKamokuYosan writes
' budget rows with an annual amount and twelve period amounts. CopyKamokuZandaka writes balance
' rows with an opening balance and thirteen periods of amounts, in a KessanNashi set and a plain
' set. In both methods and both branches, KakuchoHyoKbn and GyoRenban come from chohyoRow, so each
' output row takes its table division and line serial from the report layout rather than from the
' source data. The target row is changed in place; neither method adds it to a table or returns
' anything.
Imports System.Math
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ka.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data


Partial Public Class ZaiKaYosanKanriOutputCreateLogic
    Inherits BusinessLogicBase

#Region " メソッド "
#Region " 予算項目コピー "
    ''' <summary>
    ''' 会計予算の科目
    ''' </summary>
    ''' <param name="newYosanRow">新しい予算</param>
    ''' <param name="yosanRow">予算の一行分</param>
    ''' <param name="chohyoRow">帳票並びの一行分</param>
    Private Sub CopyKamokuYosan( _
            ByVal newYosanRow As CZaiKamokuYosanKakuchoData.C_ZaiKamokuYosanKakuchoRow, _
            ByVal yosanRow() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow, _
            ByVal chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow)

        ' Only element 0 is read, so if the array holds more than one row the others have no
        ' effect on the result. Reading Length means the array itself must not be Nothing; an
        ' empty array goes to the placeholder branch instead.
        If (0 < yosanRow.Length) Then

            ' The internal ID comes from the source row here, while the empty branch takes it from
            ' chohyoRow.InyoKamokuNaibuID, so both branches give the row an ID.
            newYosanRow.KamokuNaibuID = yosanRow(0).KamokuNaibuID
            ' Set from chohyoRow in both branches, so the output row sits at the report's position
            ' whether or not budget data was found.
            newYosanRow.KakuchoHyoKbn = chohyoRow.HyoKbn
            newYosanRow.GyoRenban = chohyoRow.GyoRenban

            ' The code, display name and totaling attributes are copied unchanged from the source
            ' row; none are recalculated or checked against the report row.
            newYosanRow.KamokuCode = yosanRow(0).KamokuCode
            newYosanRow.HyojiName = yosanRow(0).HyojiName
            newYosanRow.TotalHyoKbn = yosanRow(0).TotalHyoKbn
            newYosanRow.TotalLevelKbn = yosanRow(0).TotalLevelKbn
            newYosanRow.TotalSeifuKbn = yosanRow(0).TotalSeifuKbn
            newYosanRow.ShukeisakiNaibuID = yosanRow(0).ShukeisakiNaibuID

            ' The annual amount and the twelve period amounts are copied one to one with no
            ' recomputation. NenYosanGaku is therefore not checked against the sum of YosanGaku1
            ' to 12: a source row with 120 annual and 10 in each period keeps 120 and the twelve
            ' 10s exactly as given.
            newYosanRow.NenYosanGaku = yosanRow(0).NenYosanGaku
            newYosanRow.YosanGaku1 = yosanRow(0).YosanGaku1
            newYosanRow.YosanGaku2 = yosanRow(0).YosanGaku2
            newYosanRow.YosanGaku3 = yosanRow(0).YosanGaku3
            newYosanRow.YosanGaku4 = yosanRow(0).YosanGaku4
            newYosanRow.YosanGaku5 = yosanRow(0).YosanGaku5
            newYosanRow.YosanGaku6 = yosanRow(0).YosanGaku6
            newYosanRow.YosanGaku7 = yosanRow(0).YosanGaku7
            newYosanRow.YosanGaku8 = yosanRow(0).YosanGaku8
            newYosanRow.YosanGaku9 = yosanRow(0).YosanGaku9
            newYosanRow.YosanGaku10 = yosanRow(0).YosanGaku10
            newYosanRow.YosanGaku11 = yosanRow(0).YosanGaku11
            ' Only twelve period amounts exist for budgets, unlike the thirteen periods handled in
            ' CopyKamokuZandaka.
            newYosanRow.YosanGaku12 = yosanRow(0).YosanGaku12

        Else

            ' With no budget row found, a placeholder row is still produced so the report line
            ' exists, keyed by the ID the report layout refers to.
            newYosanRow.KamokuNaibuID = chohyoRow.InyoKamokuNaibuID
            newYosanRow.KakuchoHyoKbn = chohyoRow.HyoKbn
            newYosanRow.GyoRenban = chohyoRow.GyoRenban

            ' KamokuCode, TotalLevelKbn and ShukeisakiNaibuID get Nothing while text columns get
            ' String.Empty. For a value-typed property, Nothing becomes that type's default, so
            ' the stored value depends on each column's declared type.
            newYosanRow.KamokuCode = Nothing
            newYosanRow.HyojiName = String.Empty
            newYosanRow.TotalHyoKbn = String.Empty
            newYosanRow.TotalLevelKbn = Nothing
            newYosanRow.TotalSeifuKbn = String.Empty
            newYosanRow.ShukeisakiNaibuID = Nothing

            ' Every amount is zero, so summing over output rows gives the same total whether or
            ' not placeholder lines are present.
            newYosanRow.NenYosanGaku = 0
            newYosanRow.YosanGaku1 = 0
            newYosanRow.YosanGaku2 = 0
            newYosanRow.YosanGaku3 = 0
            newYosanRow.YosanGaku4 = 0
            newYosanRow.YosanGaku5 = 0
            newYosanRow.YosanGaku6 = 0
            newYosanRow.YosanGaku7 = 0
            newYosanRow.YosanGaku8 = 0
            newYosanRow.YosanGaku9 = 0
            newYosanRow.YosanGaku10 = 0
            newYosanRow.YosanGaku11 = 0
            ' After this line every field set in the matched branch has also been set here, so
            ' both branches leave the same set of columns written.
            newYosanRow.YosanGaku12 = 0
        End If

    End Sub

    ''' <summary>
    ''' 会計の科目の残高データをコピー
    ''' </summary>
    ''' <param name="newKamokuRow">科目残高行</param>
    ''' <param name="kamokuRow">科目行</param>
    ''' <param name="chohyoRow">帳票行</param>
    Private Sub CopyKamokuZandaka( _
            ByVal newKamokuRow As CZaiKamokuZandakaYosanData.C_ZaiKamokuZandakaYosanRow, _
            ByVal kamokuRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
            ByVal chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow)

        ' Same pattern as CopyKamokuYosan: the first element is used when present, otherwise a
        ' placeholder is built from chohyoRow. The array must not be Nothing.
        If (0 < kamokuRow.Length) Then

            ' HojoNaibuID is copied from the source here; the placeholder branch sets it to
            ' Nothing.
            newKamokuRow.KamokuNaibuID = kamokuRow(0).KamokuNaibuID
            newKamokuRow.HojoNaibuID = kamokuRow(0).HojoNaibuID
            ' Set from chohyoRow in both branches, tying the row to the report layout rather than
            ' to the balance data.
            newKamokuRow.KakuchoHyoKbn = chohyoRow.HyoKbn
            newKamokuRow.GyoRenban = chohyoRow.GyoRenban
            ' gassanKbn is not copied from the source; it is fixed to 0 here and set to Nothing in
            ' the placeholder branch.
            newKamokuRow.gassanKbn = 0
            ' The code, name and classification columns are copied unchanged from the source row.
            newKamokuRow.KamokuCode = kamokuRow(0).KamokuCode
            newKamokuRow.HojoCode = kamokuRow(0).HojoCode
            newKamokuRow.KamokuHyojiName = kamokuRow(0).KamokuHyojiName
            newKamokuRow.HojoHyojiName = kamokuRow(0).HojoHyojiName
            newKamokuRow.YosoKbn = kamokuRow(0).YosoKbn
            newKamokuRow.KariKashiKbn = kamokuRow(0).KariKashiKbn
            newKamokuRow.BSPLKbn = kamokuRow(0).BSPLKbn
            newKamokuRow.TotalHyoKbn = kamokuRow(0).TotalHyoKbn
            newKamokuRow.TotalLevelKbn = kamokuRow(0).TotalLevelKbn
            newKamokuRow.TotalSeifuKbn = kamokuRow(0).TotalSeifuKbn
            newKamokuRow.ShukeisakiNaibuID = kamokuRow(0).ShukeisakiNaibuID
            ' The opening balance is copied as-is; the later ZandakaN values are not rebuilt from
            ' it, so the copied figures keep whatever relation the source row had.
            newKamokuRow.KishuZandaka = kamokuRow(0).KishuZandaka
            ' Periods 1 to 13 follow, each with four values in the order KarikataHasseiGakuN,
            ' KashikataHasseiGakuN, HasseiGakuN, ZandakaN. This KessanNashi set comes first and
            ' the plain set second, 104 amount columns in all. For example, period 1 takes its
            ' four values from the four columns with the same names on the source row.
            newKamokuRow.KarikataHasseiGaku1KessanNashi = kamokuRow(0).KarikataHasseiGaku1KessanNashi
            newKamokuRow.KashikataHasseiGaku1KessanNashi = kamokuRow(0).KashikataHasseiGaku1KessanNashi
            newKamokuRow.HasseiGaku1KessanNashi = kamokuRow(0).HasseiGaku1KessanNashi
            newKamokuRow.Zandaka1KessanNashi = kamokuRow(0).Zandaka1KessanNashi
            newKamokuRow.KarikataHasseiGaku2KessanNashi = kamokuRow(0).KarikataHasseiGaku2KessanNashi
            newKamokuRow.KashikataHasseiGaku2KessanNashi = kamokuRow(0).KashikataHasseiGaku2KessanNashi
            newKamokuRow.HasseiGaku2KessanNashi = kamokuRow(0).HasseiGaku2KessanNashi
            newKamokuRow.Zandaka2KessanNashi = kamokuRow(0).Zandaka2KessanNashi
            newKamokuRow.KarikataHasseiGaku3KessanNashi = kamokuRow(0).KarikataHasseiGaku3KessanNashi
            newKamokuRow.KashikataHasseiGaku3KessanNashi = kamokuRow(0).KashikataHasseiGaku3KessanNashi
            newKamokuRow.HasseiGaku3KessanNashi = kamokuRow(0).HasseiGaku3KessanNashi
            newKamokuRow.Zandaka3KessanNashi = kamokuRow(0).Zandaka3KessanNashi
            newKamokuRow.KarikataHasseiGaku4KessanNashi = kamokuRow(0).KarikataHasseiGaku4KessanNashi
            newKamokuRow.KashikataHasseiGaku4KessanNashi = kamokuRow(0).KashikataHasseiGaku4KessanNashi
            newKamokuRow.HasseiGaku4KessanNashi = kamokuRow(0).HasseiGaku4KessanNashi
            newKamokuRow.Zandaka4KessanNashi = kamokuRow(0).Zandaka4KessanNashi
            newKamokuRow.KarikataHasseiGaku5KessanNashi = kamokuRow(0).KarikataHasseiGaku5KessanNashi
            newKamokuRow.KashikataHasseiGaku5KessanNashi = kamokuRow(0).KashikataHasseiGaku5KessanNashi
            newKamokuRow.HasseiGaku5KessanNashi = kamokuRow(0).HasseiGaku5KessanNashi
            newKamokuRow.Zandaka5KessanNashi = kamokuRow(0).Zandaka5KessanNashi
            newKamokuRow.KarikataHasseiGaku6KessanNashi = kamokuRow(0).KarikataHasseiGaku6KessanNashi
            newKamokuRow.KashikataHasseiGaku6KessanNashi = kamokuRow(0).KashikataHasseiGaku6KessanNashi
            newKamokuRow.HasseiGaku6KessanNashi = kamokuRow(0).HasseiGaku6KessanNashi
            newKamokuRow.Zandaka6KessanNashi = kamokuRow(0).Zandaka6KessanNashi
            newKamokuRow.KarikataHasseiGaku7KessanNashi = kamokuRow(0).KarikataHasseiGaku7KessanNashi
            newKamokuRow.KashikataHasseiGaku7KessanNashi = kamokuRow(0).KashikataHasseiGaku7KessanNashi
            newKamokuRow.HasseiGaku7KessanNashi = kamokuRow(0).HasseiGaku7KessanNashi
            newKamokuRow.Zandaka7KessanNashi = kamokuRow(0).Zandaka7KessanNashi
            newKamokuRow.KarikataHasseiGaku8KessanNashi = kamokuRow(0).KarikataHasseiGaku8KessanNashi
            newKamokuRow.KashikataHasseiGaku8KessanNashi = kamokuRow(0).KashikataHasseiGaku8KessanNashi
            newKamokuRow.HasseiGaku8KessanNashi = kamokuRow(0).HasseiGaku8KessanNashi
            newKamokuRow.Zandaka8KessanNashi = kamokuRow(0).Zandaka8KessanNashi
            newKamokuRow.KarikataHasseiGaku9KessanNashi = kamokuRow(0).KarikataHasseiGaku9KessanNashi
            newKamokuRow.KashikataHasseiGaku9KessanNashi = kamokuRow(0).KashikataHasseiGaku9KessanNashi
            newKamokuRow.HasseiGaku9KessanNashi = kamokuRow(0).HasseiGaku9KessanNashi
            newKamokuRow.Zandaka9KessanNashi = kamokuRow(0).Zandaka9KessanNashi
            newKamokuRow.KarikataHasseiGaku10KessanNashi = kamokuRow(0).KarikataHasseiGaku10KessanNashi
            newKamokuRow.KashikataHasseiGaku10KessanNashi = kamokuRow(0).KashikataHasseiGaku10KessanNashi
            newKamokuRow.HasseiGaku10KessanNashi = kamokuRow(0).HasseiGaku10KessanNashi
            newKamokuRow.Zandaka10KessanNashi = kamokuRow(0).Zandaka10KessanNashi
            newKamokuRow.KarikataHasseiGaku11KessanNashi = kamokuRow(0).KarikataHasseiGaku11KessanNashi
            newKamokuRow.KashikataHasseiGaku11KessanNashi = kamokuRow(0).KashikataHasseiGaku11KessanNashi
            newKamokuRow.HasseiGaku11KessanNashi = kamokuRow(0).HasseiGaku11KessanNashi
            newKamokuRow.Zandaka11KessanNashi = kamokuRow(0).Zandaka11KessanNashi
            newKamokuRow.KarikataHasseiGaku12KessanNashi = kamokuRow(0).KarikataHasseiGaku12KessanNashi
            newKamokuRow.KashikataHasseiGaku12KessanNashi = kamokuRow(0).KashikataHasseiGaku12KessanNashi
            newKamokuRow.HasseiGaku12KessanNashi = kamokuRow(0).HasseiGaku12KessanNashi
            newKamokuRow.Zandaka12KessanNashi = kamokuRow(0).Zandaka12KessanNashi
            newKamokuRow.KarikataHasseiGaku13KessanNashi = kamokuRow(0).KarikataHasseiGaku13KessanNashi
            newKamokuRow.KashikataHasseiGaku13KessanNashi = kamokuRow(0).KashikataHasseiGaku13KessanNashi
            newKamokuRow.HasseiGaku13KessanNashi = kamokuRow(0).HasseiGaku13KessanNashi
            ' The KessanNashi set ends at period 13, after 52 columns.
            newKamokuRow.Zandaka13KessanNashi = kamokuRow(0).Zandaka13KessanNashi
            ' The plain set repeats the same four-per-period layout for periods 1 to 13. It is
            ' copied independently of the KessanNashi set, so the two sets can differ.
            newKamokuRow.KarikataHasseiGaku1 = kamokuRow(0).KarikataHasseiGaku1
            newKamokuRow.KashikataHasseiGaku1 = kamokuRow(0).KashikataHasseiGaku1
            newKamokuRow.HasseiGaku1 = kamokuRow(0).HasseiGaku1
            newKamokuRow.Zandaka1 = kamokuRow(0).Zandaka1
            newKamokuRow.KarikataHasseiGaku2 = kamokuRow(0).KarikataHasseiGaku2
            newKamokuRow.KashikataHasseiGaku2 = kamokuRow(0).KashikataHasseiGaku2
            newKamokuRow.HasseiGaku2 = kamokuRow(0).HasseiGaku2
            newKamokuRow.Zandaka2 = kamokuRow(0).Zandaka2
            newKamokuRow.KarikataHasseiGaku3 = kamokuRow(0).KarikataHasseiGaku3
            newKamokuRow.KashikataHasseiGaku3 = kamokuRow(0).KashikataHasseiGaku3
            newKamokuRow.HasseiGaku3 = kamokuRow(0).HasseiGaku3
            newKamokuRow.Zandaka3 = kamokuRow(0).Zandaka3
            newKamokuRow.KarikataHasseiGaku4 = kamokuRow(0).KarikataHasseiGaku4
            newKamokuRow.KashikataHasseiGaku4 = kamokuRow(0).KashikataHasseiGaku4
            newKamokuRow.HasseiGaku4 = kamokuRow(0).HasseiGaku4
            newKamokuRow.Zandaka4 = kamokuRow(0).Zandaka4
            newKamokuRow.KarikataHasseiGaku5 = kamokuRow(0).KarikataHasseiGaku5
            newKamokuRow.KashikataHasseiGaku5 = kamokuRow(0).KashikataHasseiGaku5
            newKamokuRow.HasseiGaku5 = kamokuRow(0).HasseiGaku5
            newKamokuRow.Zandaka5 = kamokuRow(0).Zandaka5
            newKamokuRow.KarikataHasseiGaku6 = kamokuRow(0).KarikataHasseiGaku6
            newKamokuRow.KashikataHasseiGaku6 = kamokuRow(0).KashikataHasseiGaku6
            newKamokuRow.HasseiGaku6 = kamokuRow(0).HasseiGaku6
            newKamokuRow.Zandaka6 = kamokuRow(0).Zandaka6
            newKamokuRow.KarikataHasseiGaku7 = kamokuRow(0).KarikataHasseiGaku7
            newKamokuRow.KashikataHasseiGaku7 = kamokuRow(0).KashikataHasseiGaku7
            newKamokuRow.HasseiGaku7 = kamokuRow(0).HasseiGaku7
            newKamokuRow.Zandaka7 = kamokuRow(0).Zandaka7
            newKamokuRow.KarikataHasseiGaku8 = kamokuRow(0).KarikataHasseiGaku8
            newKamokuRow.KashikataHasseiGaku8 = kamokuRow(0).KashikataHasseiGaku8
            newKamokuRow.HasseiGaku8 = kamokuRow(0).HasseiGaku8
            newKamokuRow.Zandaka8 = kamokuRow(0).Zandaka8
            newKamokuRow.KarikataHasseiGaku9 = kamokuRow(0).KarikataHasseiGaku9
            newKamokuRow.KashikataHasseiGaku9 = kamokuRow(0).KashikataHasseiGaku9
            newKamokuRow.HasseiGaku9 = kamokuRow(0).HasseiGaku9
            newKamokuRow.Zandaka9 = kamokuRow(0).Zandaka9
            newKamokuRow.KarikataHasseiGaku10 = kamokuRow(0).KarikataHasseiGaku10
            newKamokuRow.KashikataHasseiGaku10 = kamokuRow(0).KashikataHasseiGaku10
            newKamokuRow.HasseiGaku10 = kamokuRow(0).HasseiGaku10
            newKamokuRow.Zandaka10 = kamokuRow(0).Zandaka10
            newKamokuRow.KarikataHasseiGaku11 = kamokuRow(0).KarikataHasseiGaku11
            newKamokuRow.KashikataHasseiGaku11 = kamokuRow(0).KashikataHasseiGaku11
            newKamokuRow.HasseiGaku11 = kamokuRow(0).HasseiGaku11
            newKamokuRow.Zandaka11 = kamokuRow(0).Zandaka11
            newKamokuRow.KarikataHasseiGaku12 = kamokuRow(0).KarikataHasseiGaku12
            newKamokuRow.KashikataHasseiGaku12 = kamokuRow(0).KashikataHasseiGaku12
            newKamokuRow.HasseiGaku12 = kamokuRow(0).HasseiGaku12
            newKamokuRow.Zandaka12 = kamokuRow(0).Zandaka12
            newKamokuRow.KarikataHasseiGaku13 = kamokuRow(0).KarikataHasseiGaku13
            newKamokuRow.KashikataHasseiGaku13 = kamokuRow(0).KashikataHasseiGaku13
            newKamokuRow.HasseiGaku13 = kamokuRow(0).HasseiGaku13
            ' The copy ends at period 13, completing all 104 amount columns; no totals or balances
            ' are derived from them.
            newKamokuRow.Zandaka13 = kamokuRow(0).Zandaka13
        Else

            ' With no balance row found, the ID comes from the report layout so the line still
            ' exists in the output.
            newKamokuRow.KamokuNaibuID = chohyoRow.InyoKamokuNaibuID
            ' No sub-account applies to a placeholder, so HojoNaibuID is cleared rather than taken
            ' from chohyoRow.
            newKamokuRow.HojoNaibuID = Nothing
            ' Set from chohyoRow exactly as in the matched branch, so the placeholder keeps its
            ' report position.
            newKamokuRow.KakuchoHyoKbn = chohyoRow.HyoKbn
            newKamokuRow.GyoRenban = chohyoRow.GyoRenban

            ' Nothing here versus 0 in the matched branch; if gassanKbn has a numeric value type,
            ' Nothing converts to 0 and both branches store the same value.
            newKamokuRow.gassanKbn = Nothing
            ' KamokuCode gets Nothing while the other code and name columns get String.Empty,
            ' matching the split used in CopyKamokuYosan.
            newKamokuRow.KamokuCode = Nothing
            newKamokuRow.HojoCode = String.Empty
            newKamokuRow.KamokuHyojiName = String.Empty
            newKamokuRow.HojoHyojiName = String.Empty
            newKamokuRow.YosoKbn = String.Empty
            newKamokuRow.KariKashiKbn = String.Empty
            newKamokuRow.BSPLKbn = String.Empty
            newKamokuRow.TotalHyoKbn = String.Empty
            ' TotalLevelKbn and ShukeisakiNaibuID get Nothing rather than String.Empty, as in
            ' CopyKamokuYosan.
            newKamokuRow.TotalLevelKbn = Nothing
            newKamokuRow.TotalSeifuKbn = String.Empty
            newKamokuRow.ShukeisakiNaibuID = Nothing
            ' The opening balance and all 104 period amounts are zeroed, so placeholder rows add
            ' nothing to any sum over the output.
            newKamokuRow.KishuZandaka = 0
            newKamokuRow.KarikataHasseiGaku1KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku1KessanNashi = 0
            newKamokuRow.HasseiGaku1KessanNashi = 0
            newKamokuRow.Zandaka1KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku2KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku2KessanNashi = 0
            newKamokuRow.HasseiGaku2KessanNashi = 0
            newKamokuRow.Zandaka2KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku3KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku3KessanNashi = 0
            newKamokuRow.HasseiGaku3KessanNashi = 0
            newKamokuRow.Zandaka3KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku4KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku4KessanNashi = 0
            newKamokuRow.HasseiGaku4KessanNashi = 0
            newKamokuRow.Zandaka4KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku5KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku5KessanNashi = 0
            newKamokuRow.HasseiGaku5KessanNashi = 0
            newKamokuRow.Zandaka5KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku6KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku6KessanNashi = 0
            newKamokuRow.HasseiGaku6KessanNashi = 0
            newKamokuRow.Zandaka6KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku7KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku7KessanNashi = 0
            newKamokuRow.HasseiGaku7KessanNashi = 0
            newKamokuRow.Zandaka7KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku8KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku8KessanNashi = 0
            newKamokuRow.HasseiGaku8KessanNashi = 0
            newKamokuRow.Zandaka8KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku9KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku9KessanNashi = 0
            newKamokuRow.HasseiGaku9KessanNashi = 0
            newKamokuRow.Zandaka9KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku10KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku10KessanNashi = 0
            newKamokuRow.HasseiGaku10KessanNashi = 0
            newKamokuRow.Zandaka10KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku11KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku11KessanNashi = 0
            newKamokuRow.HasseiGaku11KessanNashi = 0
            newKamokuRow.Zandaka11KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku12KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku12KessanNashi = 0
            newKamokuRow.HasseiGaku12KessanNashi = 0
            newKamokuRow.Zandaka12KessanNashi = 0
            newKamokuRow.KarikataHasseiGaku13KessanNashi = 0
            newKamokuRow.KashikataHasseiGaku13KessanNashi = 0
            newKamokuRow.HasseiGaku13KessanNashi = 0
            newKamokuRow.Zandaka13KessanNashi = 0
            ' The plain set is zeroed just like the KessanNashi set, so both sets of a placeholder
            ' row are all zero.
            newKamokuRow.KarikataHasseiGaku1 = 0
            newKamokuRow.KashikataHasseiGaku1 = 0
            newKamokuRow.HasseiGaku1 = 0
            newKamokuRow.Zandaka1 = 0
            newKamokuRow.KarikataHasseiGaku2 = 0
            newKamokuRow.KashikataHasseiGaku2 = 0
            newKamokuRow.HasseiGaku2 = 0
            newKamokuRow.Zandaka2 = 0
            newKamokuRow.KarikataHasseiGaku3 = 0
            newKamokuRow.KashikataHasseiGaku3 = 0
            newKamokuRow.HasseiGaku3 = 0
            newKamokuRow.Zandaka3 = 0
            newKamokuRow.KarikataHasseiGaku4 = 0
            newKamokuRow.KashikataHasseiGaku4 = 0
            newKamokuRow.HasseiGaku4 = 0
            newKamokuRow.Zandaka4 = 0
            newKamokuRow.KarikataHasseiGaku5 = 0
            newKamokuRow.KashikataHasseiGaku5 = 0
            newKamokuRow.HasseiGaku5 = 0
            newKamokuRow.Zandaka5 = 0
            newKamokuRow.KarikataHasseiGaku6 = 0
            newKamokuRow.KashikataHasseiGaku6 = 0
            newKamokuRow.HasseiGaku6 = 0
            newKamokuRow.Zandaka6 = 0
            newKamokuRow.KarikataHasseiGaku7 = 0
            newKamokuRow.KashikataHasseiGaku7 = 0
            newKamokuRow.HasseiGaku7 = 0
            newKamokuRow.Zandaka7 = 0
            newKamokuRow.KarikataHasseiGaku8 = 0
            newKamokuRow.KashikataHasseiGaku8 = 0
            newKamokuRow.HasseiGaku8 = 0
            newKamokuRow.Zandaka8 = 0
            newKamokuRow.KarikataHasseiGaku9 = 0
            newKamokuRow.KashikataHasseiGaku9 = 0
            newKamokuRow.HasseiGaku9 = 0
            newKamokuRow.Zandaka9 = 0
            newKamokuRow.KarikataHasseiGaku10 = 0
            newKamokuRow.KashikataHasseiGaku10 = 0
            newKamokuRow.HasseiGaku10 = 0
            newKamokuRow.Zandaka10 = 0
            newKamokuRow.KarikataHasseiGaku11 = 0
            newKamokuRow.KashikataHasseiGaku11 = 0
            newKamokuRow.HasseiGaku11 = 0
            newKamokuRow.Zandaka11 = 0
            newKamokuRow.KarikataHasseiGaku12 = 0
            newKamokuRow.KashikataHasseiGaku12 = 0
            newKamokuRow.HasseiGaku12 = 0
            newKamokuRow.Zandaka12 = 0
            newKamokuRow.KarikataHasseiGaku13 = 0
            newKamokuRow.KashikataHasseiGaku13 = 0
            newKamokuRow.HasseiGaku13 = 0
            ' After this line the placeholder branch has written every column the matched branch
            ' writes, so both outcomes leave the same columns set.
            newKamokuRow.Zandaka13 = 0
        End If

    End Sub

#End Region

#End Region

End Class
