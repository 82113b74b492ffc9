' Builds the branch detail rows that a departmental monthly report shows under one order-list line
' for allocated common cost. GetEdaBan writes branch 1 with the allocation amounts. GetHyokaEdaBan
' writes branch 2 with the budget and branch 3 with the allocation as a percentage of that budget.
' Both read header row 0 for BumonCode, Tsukisu, TitleKbn and the NenN columns, which decide per
' column whether a value or DBNull is written, and both append to the same meisaiData table.
' GetHyokaEdaBan does not compute branch 1 itself but divides the amounts of the branch-1 row its
' caller passes in. GetZandakaData keeps only the balance rows that pass CheckGokeiZandakaKingaku
' and returns copies of them, typed as the same row array the two builders take.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess

Partial Public Class ZaiBmRengetsuOutputFormCreateLogic
    Inherits BusinessLogicBase

#Region "定数定義"
#End Region

#Region "共通費配賦額取得"
    ''' <summary>
    ''' EDABANサブタイトル１・２、３　単位：千円
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="meisaiData">部門月計明細データ</param>
    ''' <param name="haifuGakuSettei">配賦額表示設定</param>
    ''' <param name="hyojiKingaku">表示金額</param>
    ''' <param name="kessanShiwake">決算仕訳</param>
    ''' <param name="shutsuKingaku">出力金額</param>
    ''' <param name="BumonRengetsuOutputHeaderData">部門月計ヘッダデータ</param>
    ''' <param name="chohyoOrderExRowIndex">帳票順序拡張行インデックス</param>
    ''' <param name="shoriChohyoOrderExRow">帳票順序拡張データ行</param>
    ''' <param name="bumonGokeiZandakaDataRow">配賦・共通経費データ行</param>
    ''' <remarks></remarks>
    Private Sub GetEdaBan( _
         ByVal tsukisu As Integer, _
         ByVal meisaiData As CZaiBumonRengetsuOutputFormMeisaiData, _
         ByVal haifuGakuSettei As Integer, _
         ByVal hyojiKingaku As Integer, _
         ByVal kessanShiwake As Integer, _
         ByVal shutsuKingaku As Integer, _
         ByVal BumonRengetsuOutputHeaderData As CZaiBumonRengetsuOutputFormHeaderData, _
         ByVal chohyoOrderExRowIndex As Integer, _
         ByVal shoriChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
         ByVal bumonGokeiZandakaDataRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
         ByVal bumonGokeiKamokuYosanDataRow() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow _
     )
        ' Branch 1 row. It is created detached and appended to meisaiData at the very end, and
        ' only if some amount is still nonzero after the thousand-unit step.
        Dim bumonRengetsuMeisaiRow As CZaiBumonRengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisaiRow
        bumonRengetsuMeisaiRow = meisaiData.C_ZaiBumonRengetsuOutputFormMeisai.NewC_ZaiBumonRengetsuOutputFormMeisaiRow()
        ' Key columns come from header row 0, so the header table must hold at least one row.
        ' GyoRenban comes from the order-list row at chohyoOrderExRowIndex, and GetHyokaEdaBan
        ' copies the same values, so all three branches of one line share these keys.
        bumonRengetsuMeisaiRow.BumonCode = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).BumonCode
        bumonRengetsuMeisaiRow.Tsukisu = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).Tsukisu
        bumonRengetsuMeisaiRow.TitleKbn = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).TitleKbn
        bumonRengetsuMeisaiRow.GyoRenban = shoriChohyoOrderExRow(chohyoOrderExRowIndex).GyoRenban 'MOD 2018/01/11

        ' Edaban 1 is the first branch under the line; GetHyokaEdaBan writes branches 2 and 3.
        bumonRengetsuMeisaiRow.Edaban = 1   '枝番１

        ' Only the values 1 and 0 set a label; any other haifuGakuSettei leaves KamokuName
        ' unassigned.
        If haifuGakuSettei = 1 Then
            bumonRengetsuMeisaiRow.KamokuName = "(内共通費配賦額)"
        ElseIf haifuGakuSettei = 0 Then
            bumonRengetsuMeisaiRow.KamokuName = "(共通費配賦額)"
        End If

        'CHG 2010/06/24 Start
        If Not bumonGokeiZandakaDataRow Is Nothing _
            AndAlso bumonGokeiZandakaDataRow.Length <> 0 Then
            ' The cumulative cell reads HaifuRuikeiGaku for month tsukisu through GetKingaku. The
            ' third argument picks the plain column when kessanShiwake is 1 and the KessanNashi
            ' variant when it is 0; any other kessanShiwake leaves RuikeiKingaku unassigned.
            If kessanShiwake = 1 Then
                bumonRengetsuMeisaiRow.RuikeiKingaku = GetKingaku(tsukisu, "HaifuRuikeiGaku", "", bumonGokeiZandakaDataRow(0))
            ElseIf kessanShiwake = 0 Then
                bumonRengetsuMeisaiRow.RuikeiKingaku = GetKingaku(tsukisu, "HaifuRuikeiGaku", "KessanNashi", bumonGokeiZandakaDataRow(0))
            End If
        Else ' ADD 2013/12/13 #3000
            ' With no balance row the cumulative cell is set to null explicitly rather than left
            ' at zero.
            bumonRengetsuMeisaiRow.SetRuikeiKingakuNull()
        End If

        ' The check and ratio columns carry nothing on the allocation row, so they are cleared.
        bumonRengetsuMeisaiRow.SetRuikeiChkNull()
        bumonRengetsuMeisaiRow.SetWariaiNull()
        bumonRengetsuMeisaiRow.SetWariaiChkNull()

        ' ----- ADD Start 2015/09/04 ④共通経費配布額画面の改修 -----
        Dim kingaku As String
        Dim monthKingaku As Decimal
        Dim nen As String
        Dim nenNo As Object
        ' One pass per report column 1 to 12. Column names are built by string as KingakuN, NenN
        ' and ChkN, so the typed row and the header must expose columns with exactly these names.
        For monthIndex As Integer = 1 To 12
            ' ----- ADD End   2015/09/04 ④共通経費配布額画面の改修 -----

            kingaku = "Kingaku" & CStr(monthIndex)
            monthKingaku = 0

            nen = "Nen" & monthIndex
            nenNo = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0)(nen)
            ' A DBNull NenN in the header means that column has no month to show, so the cell is
            ' DBNull whatever the data holds. Otherwise a balance row is needed before a number
            ' can be written.
            If Not (nenNo Is DBNull.Value) Then
                If Not bumonGokeiZandakaDataRow Is Nothing _
                    AndAlso bumonGokeiZandakaDataRow.Length <> 0 Then
                    ' ----- ADD Start 2015/09/04 ④共通経費配布額画面の改修 -----
                    If Not monthIndex = 12 Then
                        ' ----- ADD End   2015/09/04 ④共通経費配布額画面の改修 -----
                        If shutsuKingaku = 1 And kessanShiwake = 1 Then
                            ' Columns 1 to 11 read the value for the same month index.
                            ' shutsuKingaku 1 picks the monthly HaifuHasseiGaku and 2 the
                            ' cumulative HaifuRuikeiGaku, and kessanShiwake picks plain or
                            ' KessanNashi as for the cumulative cell. Any other combination leaves
                            ' monthKingaku at 0, and that 0 is still written.
                            monthKingaku = GetKingaku(monthIndex, "HaifuHasseiGaku", "", bumonGokeiZandakaDataRow(0))
                        ElseIf shutsuKingaku = 1 And kessanShiwake = 0 Then
                            monthKingaku = GetKingaku(monthIndex, "HaifuHasseiGaku", "KessanNashi", bumonGokeiZandakaDataRow(0))
                        ElseIf shutsuKingaku = 2 And kessanShiwake = 1 Then
                            monthKingaku = GetKingaku(monthIndex, "HaifuRuikeiGaku", "", bumonGokeiZandakaDataRow(0))
                        ElseIf shutsuKingaku = 2 And kessanShiwake = 0 Then
                            monthKingaku = GetKingaku(monthIndex, "HaifuRuikeiGaku", "KessanNashi", bumonGokeiZandakaDataRow(0))
                        End If
                        ' ----- ADD Start 2015/09/04 ④共通経費配布額画面の改修 -----
                    ElseIf monthIndex = 12 Then
                        ' Column 12 is handled apart. For monthly amounts, month 13 is folded in
                        ' when tsukisu equals ChohyoNumber; for example, HaifuHasseiGaku12 of 500
                        ' and HaifuHasseiGaku13 of 200 give 700. For cumulative amounts the value
                        ' is read for month tsukisu rather than 12, so the last column equals the
                        ' RuikeiKingaku cell.
                        If shutsuKingaku = 1 And kessanShiwake = 1 Then
                            ' 対象月が13の時は、12と13月の発生額を加算する
                            If tsukisu = ChohyoNumber Then
                                monthKingaku = bumonGokeiZandakaDataRow(0).HaifuHasseiGaku12 + bumonGokeiZandakaDataRow(0).HaifuHasseiGaku13
                            Else
                                ' 対象月が13出ない時は、12月を直接表示する
                                monthKingaku = bumonGokeiZandakaDataRow(0).HaifuHasseiGaku12
                            End If
                        ElseIf shutsuKingaku = 1 And kessanShiwake = 0 Then
                            '決算仕訳なし
                            ' 対象月が13の時は、13月の決算仕訳を除外する
                            If tsukisu = ChohyoNumber Then
                                ' This is the same folding on the KessanNashi columns. For
                                ' example, 500 and -50 give 450 in column 12.
                                monthKingaku = bumonGokeiZandakaDataRow(0).HaifuHasseiGaku12KessanNashi + bumonGokeiZandakaDataRow(0).HaifuHasseiGaku13KessanNashi
                            Else
                                ' 対象月が13出ない時は、12月を直接表示する
                                monthKingaku = bumonGokeiZandakaDataRow(0).HaifuHasseiGaku12KessanNashi
                            End If
                        ElseIf shutsuKingaku = 2 And kessanShiwake = 1 Then
                            '累計
                            monthKingaku = GetKingaku(tsukisu, "HaifuRuikeiGaku", "", bumonGokeiZandakaDataRow(0))
                        ElseIf shutsuKingaku = 2 And kessanShiwake = 0 Then
                            '決算仕訳なし
                            monthKingaku = GetKingaku(tsukisu, "HaifuRuikeiGaku", "KessanNashi", bumonGokeiZandakaDataRow(0))
                        End If
                    End If
                    ' ----- ADD End   2015/09/04 ④共通経費配布額画面の改修 -----
                    bumonRengetsuMeisaiRow(kingaku) = monthKingaku
                Else
                    ' The header has a month here but there is no balance row, so no amount can be
                    ' given.
                    bumonRengetsuMeisaiRow(kingaku) = DBNull.Value
                End If
            Else
                bumonRengetsuMeisaiRow(kingaku) = DBNull.Value
            End If
            '期に対するチェック金額
            Dim kingakuChk As String = "Chk" & CStr(monthIndex)
            ' Check cells are cleared on every pass, whichever path the month took.
            bumonRengetsuMeisaiRow(kingakuChk) = DBNull.Value
        Next
        'CHG 2010/06/24 End
        '2011/02/28 UPD

        '請求区分が「M：貸し」の場合は、金額項目の符号を反転する
        If shoriChohyoOrderExRow(chohyoOrderExRowIndex).SeifuKbn.Equals("M") Then
            ' Sign reversal runs on the full values, before the thousand-unit step, and covers the
            ' cumulative cell and all twelve monthly cells.
            bumonRengetsuMeisaiRow.RuikeiKingaku = bumonRengetsuMeisaiRow.RuikeiKingaku * -1D
            bumonRengetsuMeisaiRow.Kingaku1 = bumonRengetsuMeisaiRow.Kingaku1 * -1D
            bumonRengetsuMeisaiRow.Kingaku2 = bumonRengetsuMeisaiRow.Kingaku2 * -1D
            bumonRengetsuMeisaiRow.Kingaku3 = bumonRengetsuMeisaiRow.Kingaku3 * -1D
            bumonRengetsuMeisaiRow.Kingaku4 = bumonRengetsuMeisaiRow.Kingaku4 * -1D
            bumonRengetsuMeisaiRow.Kingaku5 = bumonRengetsuMeisaiRow.Kingaku5 * -1D
            bumonRengetsuMeisaiRow.Kingaku6 = bumonRengetsuMeisaiRow.Kingaku6 * -1D
            bumonRengetsuMeisaiRow.Kingaku7 = bumonRengetsuMeisaiRow.Kingaku7 * -1D
            bumonRengetsuMeisaiRow.Kingaku8 = bumonRengetsuMeisaiRow.Kingaku8 * -1D
            bumonRengetsuMeisaiRow.Kingaku9 = bumonRengetsuMeisaiRow.Kingaku9 * -1D
            bumonRengetsuMeisaiRow.Kingaku10 = bumonRengetsuMeisaiRow.Kingaku10 * -1D
            bumonRengetsuMeisaiRow.Kingaku11 = bumonRengetsuMeisaiRow.Kingaku11 * -1D
            bumonRengetsuMeisaiRow.Kingaku12 = bumonRengetsuMeisaiRow.Kingaku12 * -1D
        End If

        '単位項目の設定
        bumonRengetsuMeisaiRow.RuikeiKingaku = Math.RoundDown(bumonRengetsuMeisaiRow.RuikeiKingaku / 1000, 0)
        ' Each amount, like RuikeiKingaku just above, is divided by 1000 and passed to
        ' Math.RoundDown with 0 digits so the report shows thousands. For example, 1234567 becomes
        ' 1234.567 before rounding.
        bumonRengetsuMeisaiRow.Kingaku1 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku1 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku2 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku2 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku3 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku3 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku4 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku4 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku5 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku5 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku6 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku6 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku7 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku7 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku8 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku8 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku9 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku9 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku10 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku10 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku11 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku11 / 1000, 0)
        bumonRengetsuMeisaiRow.Kingaku12 = Math.RoundDown(bumonRengetsuMeisaiRow.Kingaku12 / 1000, 0)

        ' The branch is dropped when the cumulative and all twelve monthly amounts are zero after
        ' the thousand-unit step. So amounts that all come to 0 in thousands leave no branch-1
        ' line on the report.
        If Not bumonRengetsuMeisaiRow Is Nothing _
        AndAlso Not (bumonRengetsuMeisaiRow.RuikeiKingaku = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku1 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku2 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku3 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku4 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku5 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku6 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku7 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku8 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku9 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku10 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku11 = 0 _
        AndAlso bumonRengetsuMeisaiRow.Kingaku12 = 0) _
        Then

            ' Appending to meisaiData is this method's only output; nothing is returned.
            meisaiData.C_ZaiBumonRengetsuOutputFormMeisai.AddC_ZaiBumonRengetsuOutputFormMeisaiRow(bumonRengetsuMeisaiRow)

        End If

    End Sub
#End Region

#Region "共通費配賦額にたいする施設割合額取得"
    ''' <summary>
    ''' EDABANサブタイトル２　単位：千円
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="meisaiData">部門月計明細データ</param>
    ''' <param name="bumonRengetsuMeisaiRow">部門月計明細行：枝番1</param>
    ''' <param name="BumonRengetsuOutputHeaderData">部門月計ヘッダーテーブル</param>
    ''' <param name="haifuGakuSettei">配賦額表示設定</param>
    ''' <param name="hyojiKingaku">金額表示</param>
    ''' <param name="kessanShiwake">決算仕訳</param>
    ''' <param name="shutsuKingaku">出力金額</param>
    ''' <param name="chohyoOrderExRowIndex">帳票順序拡張行インデックス</param>
    ''' <param name="shoriChohyoOrderExRow">帳票順序拡張データ行</param>
    ''' <param name="bumonGokeiZandakaDataRow">配賦・共通経費データ行</param>
    ''' <param name="bumonGokeiKamokuYosanDataRow">部門月計科目予算データ行</param>
    ''' <remarks></remarks>
    Private Sub GetHyokaEdaBan( _
        ByVal tsukisu As Integer, _
        ByVal meisaiData As CZaiBumonRengetsuOutputFormMeisaiData, _
        ByVal bumonRengetsuMeisaiRow As CZaiBumonRengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisaiRow, _
        ByVal BumonRengetsuOutputHeaderData As CZaiBumonRengetsuOutputFormHeaderData, _
        ByVal haifuGakuSettei As Integer, _
        ByVal hyojiKingaku As Integer, _
        ByVal kessanShiwake As Integer, _
        ByVal shutsuKingaku As Integer, _
        ByVal chohyoOrderExRowIndex As Integer, _
        ByVal shoriChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
        ByVal bumonGokeiZandakaDataRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
        ByVal bumonGokeiKamokuYosanDataRow() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow _
    )
        ' Branch 2 row holding the budget amounts for the same line. Unlike branch 1, it is
        ' appended even when every value is zero.
        Dim rengetsuShiyouYosanMeisaiRow As CZaiBumonRengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisaiRow
        rengetsuShiyouYosanMeisaiRow = meisaiData.C_ZaiBumonRengetsuOutputFormMeisai.NewC_ZaiBumonRengetsuOutputFormMeisaiRow()
        Dim kingakuFugou As Decimal = 1D
        '請求分区が「M:貸し」の場合「符号」を「-１」にして、こちらにかける
        'MOD 2014/04/02 #2518 ※元請求区分引継ぎの根本対応
        If shoriChohyoOrderExRow(chohyoOrderExRowIndex).SeifuKbn.Equals("M") Then
            kingakuFugou = -1D
        End If
        ' The key columns and GyoRenban are the same as on branch 1, so the branches of one line
        ' differ only by Edaban.
        rengetsuShiyouYosanMeisaiRow.BumonCode = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).BumonCode
        rengetsuShiyouYosanMeisaiRow.Tsukisu = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).Tsukisu
        rengetsuShiyouYosanMeisaiRow.TitleKbn = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).TitleKbn
        rengetsuShiyouYosanMeisaiRow.GyoRenban = shoriChohyoOrderExRow(chohyoOrderExRowIndex).GyoRenban 'MOD 2018/01/11
        rengetsuShiyouYosanMeisaiRow.Edaban = 2

        ' Same label rule as branch 1: only 1 and 0 set KamokuName.
        If haifuGakuSettei = 1 Then
            rengetsuShiyouYosanMeisaiRow.KamokuName = "(内共通費配賦額)"
        ElseIf haifuGakuSettei = 0 Then
            rengetsuShiyouYosanMeisaiRow.KamokuName = "(共通費配賦額)"
        End If

        'CHG 2010/06/25 Start
        If Not bumonGokeiKamokuYosanDataRow Is Nothing _
            AndAlso bumonGokeiKamokuYosanDataRow.Length <> 0 Then
            'CHG 2010/06/28 Start
            If tsukisu <> ChohyoNumber Then
                ' For any other month count, the cumulative budget sums GetYosanKingaku for months
                ' 1 through tsukisu; for example, tsukisu 3 with budgets 100, 200 and 300 gives
                ' 600. When tsukisu equals ChohyoNumber, the annual NenYosanGaku is used instead.
                ' kessanShiwake plays no part in budget values.
                Dim yosanGakuRuikei As Decimal = 0
                For monthIndex As Integer = 1 To tsukisu
                    yosanGakuRuikei = yosanGakuRuikei + GetYosanKingaku(monthIndex, "YosanGaku", "", bumonGokeiKamokuYosanDataRow(0))
                Next
                rengetsuShiyouYosanMeisaiRow.RuikeiKingaku = yosanGakuRuikei

            ElseIf tsukisu = ChohyoNumber Then
                rengetsuShiyouYosanMeisaiRow.RuikeiKingaku = bumonGokeiKamokuYosanDataRow(0).NenYosanGaku
            End If
            'CHG 2010/06/28 End
        Else ' ADD 2013/12/13 #3000
            ' With no budget row the cumulative budget cell is set to null, not zero.
            rengetsuShiyouYosanMeisaiRow.SetRuikeiKingakuNull()
        End If

        rengetsuShiyouYosanMeisaiRow.SetRuikeiChkNull()
        rengetsuShiyouYosanMeisaiRow.SetWariaiNull()
        rengetsuShiyouYosanMeisaiRow.SetWariaiChkNull()


        ' Monthly budget cells follow the same NenN rule as branch 1. Column 12 gets no month-13
        ' handling here, and a shutsuKingaku other than 1 or 2 writes 0.
        For monthIndex As Integer = 1 To 12
            Dim kingaku As String = "Kingaku" & CStr(monthIndex)
            Dim monthKingaku As Decimal = 0
            Dim kingakuChk As String = "Chk" & CStr(monthIndex)

            Dim nen As String = "Nen" & monthIndex
            Dim nenNo As Object
            nenNo = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0)(nen)
            If Not (nenNo Is DBNull.Value) Then

                If Not bumonGokeiKamokuYosanDataRow Is Nothing _
                    AndAlso bumonGokeiKamokuYosanDataRow.Length <> 0 Then
                    kingaku = "Kingaku" & CStr(monthIndex)
                    'CHG 2010/06/28 Start
                    If shutsuKingaku = 1 Then
                        ' shutsuKingaku 1 shows only that month's budget.
                        monthKingaku = GetYosanKingaku(monthIndex, "YosanGaku", "", bumonGokeiKamokuYosanDataRow(0))

                    ElseIf shutsuKingaku = 2 Then
                        ' shutsuKingaku 2 gives a running total from month 1. For example, column
                        ' 3 with budgets 100, 200 and 300 gets 600.
                        For monthLoop As Integer = 1 To monthIndex
                            monthKingaku = monthKingaku + GetYosanKingaku(monthLoop, "YosanGaku", "", bumonGokeiKamokuYosanDataRow(0))
                        Next
                    End If
                    'CHG 2010/06/28 End
                    rengetsuShiyouYosanMeisaiRow(kingaku) = monthKingaku
                Else
                    rengetsuShiyouYosanMeisaiRow(kingaku) = DBNull.Value
                End If
            Else
                rengetsuShiyouYosanMeisaiRow(kingaku) = DBNull.Value
            End If

            ' Check cells are cleared for every column.
            rengetsuShiyouYosanMeisaiRow(kingakuChk) = DBNull.Value
        Next
        'CHG 2010/06/25 End

        '2011/02/28 UPD

        '請求区分が「M：貸し」の場合は、金額項目の符号を反転する
        If shoriChohyoOrderExRow(chohyoOrderExRowIndex).SeifuKbn.Equals("M") Then
            ' The budget row's sign is reversed before the copy below is taken, so the copy
            ' carries the reversed sign too.
            rengetsuShiyouYosanMeisaiRow.YosanKingaku = rengetsuShiyouYosanMeisaiRow.YosanKingaku * -1D
            rengetsuShiyouYosanMeisaiRow.RuikeiKingaku = rengetsuShiyouYosanMeisaiRow.RuikeiKingaku * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku1 = rengetsuShiyouYosanMeisaiRow.Kingaku1 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku2 = rengetsuShiyouYosanMeisaiRow.Kingaku2 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku3 = rengetsuShiyouYosanMeisaiRow.Kingaku3 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku4 = rengetsuShiyouYosanMeisaiRow.Kingaku4 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku5 = rengetsuShiyouYosanMeisaiRow.Kingaku5 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku6 = rengetsuShiyouYosanMeisaiRow.Kingaku6 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku7 = rengetsuShiyouYosanMeisaiRow.Kingaku7 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku8 = rengetsuShiyouYosanMeisaiRow.Kingaku8 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku9 = rengetsuShiyouYosanMeisaiRow.Kingaku9 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku10 = rengetsuShiyouYosanMeisaiRow.Kingaku10 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku11 = rengetsuShiyouYosanMeisaiRow.Kingaku11 * -1D
            rengetsuShiyouYosanMeisaiRow.Kingaku12 = rengetsuShiyouYosanMeisaiRow.Kingaku12 * -1D

        End If

        ' This copy is taken after the sign step and before the thousand-unit step. It is never
        ' appended and serves only as the denominator of the branch-3 ratios, so those ratios
        ' divide by unscaled budgets.
        Dim rengetsuShiyouYosanMeisaiRowSaiken As CZaiBumonRengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisaiRow
        rengetsuShiyouYosanMeisaiRowSaiken = meisaiData.C_ZaiBumonRengetsuOutputFormMeisai.NewC_ZaiBumonRengetsuOutputFormMeisaiRow()
        ' Assigning ItemArray copies every column value into the new row. Later changes to the
        ' displayed budget row therefore do not reach the copy.
        rengetsuShiyouYosanMeisaiRowSaiken.ItemArray() = rengetsuShiyouYosanMeisaiRow.ItemArray()

        '単位項目の設定
        rengetsuShiyouYosanMeisaiRow.YosanKingaku = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.YosanKingaku / 1000, 0)
        ' Only the displayed budget row is divided by 1000 and passed to Math.RoundDown.
        rengetsuShiyouYosanMeisaiRow.RuikeiKingaku = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.RuikeiKingaku / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku1 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku1 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku2 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku2 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku3 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku3 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku4 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku4 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku5 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku5 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku6 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku6 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku7 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku7 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku8 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku8 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku9 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku9 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku10 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku10 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku11 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku11 / 1000, 0)
        rengetsuShiyouYosanMeisaiRow.Kingaku12 = Math.RoundDown(rengetsuShiyouYosanMeisaiRow.Kingaku12 / 1000, 0)

        'KK_meisai_seisin
        If Not rengetsuShiyouYosanMeisaiRow Is Nothing Then
            ' Branch 2 is appended without any zero check.
            meisaiData.C_ZaiBumonRengetsuOutputFormMeisai.AddC_ZaiBumonRengetsuOutputFormMeisaiRow(rengetsuShiyouYosanMeisaiRow)
        End If


        '共通経費配賦額にたいする施設割合額
        Dim WariaiMeisaiRow As CZaiBumonRengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisaiRow
        ' Branch 3 row holds allocation as a percentage of budget. It gets no thousand-unit step
        ' because it is a ratio, not an amount.
        WariaiMeisaiRow = meisaiData.C_ZaiBumonRengetsuOutputFormMeisai.NewC_ZaiBumonRengetsuOutputFormMeisaiRow()
        WariaiMeisaiRow.BumonCode = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).BumonCode
        WariaiMeisaiRow.Tsukisu = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).Tsukisu
        WariaiMeisaiRow.TitleKbn = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).TitleKbn
        WariaiMeisaiRow.GyoRenban = shoriChohyoOrderExRow(chohyoOrderExRowIndex).GyoRenban 'MOD 2018/01/11
        ' Edaban 3 is appended after branch 2, so the budget line comes before the ratio line in
        ' the table.
        WariaiMeisaiRow.Edaban = 3

        If haifuGakuSettei = 1 Then
            WariaiMeisaiRow.KamokuName = "(内共通費配賦額)"
        ElseIf haifuGakuSettei = 0 Then
            WariaiMeisaiRow.KamokuName = "(共通費配賦額)"
        End If

        'CHG 2010/06/25 Start
        If hyojiKingaku = 2 Then
            ' When hyojiKingaku is 2, the cumulative ratio and its flags are blanked. The monthly
            ' KingakuN and ChkN cells are not written at all in this branch.
            WariaiMeisaiRow.SetRuikeiKingakuNull()
            WariaiMeisaiRow.SetRuikeiChkNull()
            WariaiMeisaiRow.SetWariaiNull()
            WariaiMeisaiRow.SetWariaiChkNull()

        Else

            'CHG 2010/06/28 Start

            If rengetsuShiyouYosanMeisaiRowSaiken.RuikeiKingaku <> 0 _
                AndAlso bumonRengetsuMeisaiRow.RuikeiKingaku <> 0 Then
                ' The cumulative ratio is the caller's branch-1 cumulative divided by the unscaled
                ' budget copy, times 100; for example, 250 over 1000 gives 25. The numerator is
                ' taken as passed, so the unit of the caller's row sets the scale of the result.
                WariaiMeisaiRow.RuikeiKingaku = _
                    (bumonRengetsuMeisaiRow.RuikeiKingaku / rengetsuShiyouYosanMeisaiRowSaiken.RuikeiKingaku) * 100
            Else
                ' A zero on either side gives null, which also keeps the division from running
                ' with a zero denominator.
                WariaiMeisaiRow.SetRuikeiKingakuNull()
            End If

            ' Check and ratio columns stay null whichever hyojiKingaku path is taken.
            WariaiMeisaiRow.SetRuikeiChkNull()
            WariaiMeisaiRow.SetWariaiNull()
            WariaiMeisaiRow.SetWariaiChkNull()
            'CHG 2010/06/28 Start

            For monthIndex As Integer = 1 To 12
                Dim kingaku As String = "Kingaku" & CStr(monthIndex)
                Dim monthKingaku As Decimal = 0
                Dim kingakuChk As String = "Chk" & CStr(monthIndex)


                Dim nen As String = "Nen" & monthIndex
                Dim nenNo As Object
                nenNo = BumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0)(nen)

                ' Each month follows the same rule. A DBNull NenN, or a budget or allocation that
                ' reads as zero through NullReplace.NDec, leaves the cell null; otherwise the cell
                ' is allocation over budget times 100.
                If Not (nenNo Is DBNull.Value) Then
                    If NullReplace.NDec(rengetsuShiyouYosanMeisaiRowSaiken(kingaku)) <> 0 _
                              AndAlso NullReplace.NDec(bumonRengetsuMeisaiRow(kingaku)) <> 0 Then
                        WariaiMeisaiRow(kingaku) = (NullReplace.NDec(bumonRengetsuMeisaiRow(kingaku)) / NullReplace.NDec(rengetsuShiyouYosanMeisaiRowSaiken(kingaku))) * 100
                    Else
                        WariaiMeisaiRow(kingaku) = DBNull.Value
                    End If
                Else
                    WariaiMeisaiRow(kingaku) = DBNull.Value
                End If
                ' The month's check cell is cleared on every pass of this loop.
                WariaiMeisaiRow(kingakuChk) = DBNull.Value
            Next
        End If
        'CHG 2010/06/25 End

        '2011/02/28 UPD

        '請求区分が「M：貸し」の場合は、金額項目の符号を反転する
        If shoriChohyoOrderExRow(chohyoOrderExRowIndex).SeifuKbn.Equals("M") Then
            ' Reversal here flips the sign of the stored ratios. The IsKingakuNNull tests leave
            ' null monthly cells untouched.
            WariaiMeisaiRow.YosanKingaku = WariaiMeisaiRow.YosanKingaku * -1D
            WariaiMeisaiRow.RuikeiKingaku = WariaiMeisaiRow.RuikeiKingaku * -1D
            If Not WariaiMeisaiRow.IsKingaku1Null Then WariaiMeisaiRow.Kingaku1 = WariaiMeisaiRow.Kingaku1 * -1D
            If Not WariaiMeisaiRow.IsKingaku2Null Then WariaiMeisaiRow.Kingaku2 = WariaiMeisaiRow.Kingaku2 * -1D
            If Not WariaiMeisaiRow.IsKingaku3Null Then WariaiMeisaiRow.Kingaku3 = WariaiMeisaiRow.Kingaku3 * -1D
            If Not WariaiMeisaiRow.IsKingaku4Null Then WariaiMeisaiRow.Kingaku4 = WariaiMeisaiRow.Kingaku4 * -1D
            If Not WariaiMeisaiRow.IsKingaku5Null Then WariaiMeisaiRow.Kingaku5 = WariaiMeisaiRow.Kingaku5 * -1D
            If Not WariaiMeisaiRow.IsKingaku6Null Then WariaiMeisaiRow.Kingaku6 = WariaiMeisaiRow.Kingaku6 * -1D
            If Not WariaiMeisaiRow.IsKingaku7Null Then WariaiMeisaiRow.Kingaku7 = WariaiMeisaiRow.Kingaku7 * -1D
            If Not WariaiMeisaiRow.IsKingaku8Null Then WariaiMeisaiRow.Kingaku8 = WariaiMeisaiRow.Kingaku8 * -1D
            If Not WariaiMeisaiRow.IsKingaku9Null Then WariaiMeisaiRow.Kingaku9 = WariaiMeisaiRow.Kingaku9 * -1D
            If Not WariaiMeisaiRow.IsKingaku10Null Then WariaiMeisaiRow.Kingaku10 = WariaiMeisaiRow.Kingaku10 * -1D
            If Not WariaiMeisaiRow.IsKingaku11Null Then WariaiMeisaiRow.Kingaku11 = WariaiMeisaiRow.Kingaku11 * -1D
            If Not WariaiMeisaiRow.IsKingaku12Null Then WariaiMeisaiRow.Kingaku12 = WariaiMeisaiRow.Kingaku12 * -1D
        End If

        'KK_meisai_seisin
        If Not WariaiMeisaiRow Is Nothing Then
            ' Branch 3 is appended without a zero check, right after branch 2.
            meisaiData.C_ZaiBumonRengetsuOutputFormMeisai.AddC_ZaiBumonRengetsuOutputFormMeisaiRow(WariaiMeisaiRow)
        End If
    End Sub
#End Region

#Region "２－４．部門月計データ取得 - 配賦・共通経費データ"
    ''' <param name="tsukisu">対象月数</param>
    ''' <param name="kessanShiwake">決算仕訳</param>
    ''' <param name="shutsuKingaku">出力金額</param>
    ''' <param name="chohyoOrderExRow">帳票順拡張データ行</param>
    ''' <param name="bumonGokeiZandakaDataRow"> 配賦・共通経費データ行</param>
    ''' <remarks></remarks>
    Private Function GetZandakaData( _
        ByVal tsukisu As Integer, _
        ByVal kessanShiwake As Integer, _
        ByVal shutsuKingaku As Integer, _
        ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
        ByVal bumonGokeiZandakaDataRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow _
    ) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        ' The result table is built fresh on each call and filled only with rows that pass
        ' CheckGokeiZandakaKingaku.
        Dim successCheck As Boolean
        Dim bumonGokeiZandakaDataObj As New CZaiBumonGokeiZandakaData
        Dim bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim returnValue() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

        successCheck = False

        ' Each input row is checked against the month count, kessanShiwake and shutsuKingaku.
        ' Because of the Length bound the input array must not be Nothing; an empty array yields
        ' an empty result.
        For index As Integer = 0 To bumonGokeiZandakaDataRow.Length - 1
            '２－４－１．月数別集計対象かチェック
            successCheck = CheckGokeiZandakaKingaku(tsukisu, kessanShiwake, shutsuKingaku, bumonGokeiZandakaDataRow(index))
            '処理成功
            If successCheck Then
                ' A new row from the result table is handed to CreateBumonGokeiZandakaData along
                ' with the source row, and the row it returns is the one that gets added.
                bumonGokeiZandakaRow = bumonGokeiZandakaDataObj.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow()

                '２－４－２．部門月計データ取得 - 配賦・共通経費データの２－１に対する取得
                bumonGokeiZandakaRow = CreateBumonGokeiZandakaData(bumonGokeiZandakaRow, bumonGokeiZandakaDataRow(index))

                bumonGokeiZandakaDataObj.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(bumonGokeiZandakaRow)
            End If
        Next

        ' Select with no filter returns every row of the result table, cast to the typed row
        ' array.
        returnValue = CType(bumonGokeiZandakaDataObj.C_ZaiBumonGokeiZandaka.Select(), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
        Return returnValue

    End Function
#End Region

End Class
