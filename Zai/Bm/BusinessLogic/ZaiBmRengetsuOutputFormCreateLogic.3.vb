' Builds the detail rows for one department of a month-by-month figures report. The layout rows
' for the header's TitleKbn are walked one GyoRenban group at a time. Each group queries the
' department's actual balance rows and budget rows, and a group that finds data becomes one parent
' row with name, code, annual budget, year-to-date amount, ratio, twelve monthly amounts and check
' flags. hyojiKingaku 1 uses both tables and sets flags, while hyojiKingaku 2 uses budgets only.
' Each parent row is signed by SeifuKbn, copied unscaled, converted to thousands and added, and
' branch rows may then follow from GetEdaBan or GetHyokaEdaBan.
Option Strict Off
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Common.Comparison
Imports Jalnorex.Ixvorio.Framework.Common.Message
Imports Jalnorex.Ixvorio.Framework.Common.Utility
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.String
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess



Partial Public Class ZaiBmRengetsuOutputFormCreateLogic
    Inherits BusinessLogicBase

#Region "私用メソッド"

#Region "帳票作成処理"
    ''' <summary>
    ''' 部門別月別数値表(明細データ取得処理)
    ''' </summary>
    ''' <param name="tsukisu">出力月数</param>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="bumonCount"></param>
    ''' <param name="bumonNaibuID"></param>
    ''' <param name="chohyoOrderExData"></param>
    ''' <param name="bumonGokeiZanData"></param>
    ''' <param name="bumonGokeiKamokuYosanData"></param>
    ''' <param name="komonsakiBumonInfoDataRow"></param>
    ''' <param name="outputStyleRow"></param>
    ''' <param name="tsukisuData"></param>
    ''' <param name="tsukisuFrom"></param>
    ''' <param name="haifuGakuSettei"></param>
    ''' <param name="hyojiKingaku"></param>
    ''' <param name="kessanShiwake"></param>
    ''' <param name="shutsuKingaku"></param>
    ''' <param name="bumonRengetsuOutputHeaderData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function RengetsuOutputFormMeisai(ByVal tsukisu As Integer _
                                              , ByVal userContext As UserContextData _
                                              , ByVal bumonCount As Integer _
                                              , ByVal bumonNaibuID As Integer _
                                              , ByVal chohyoOrderExData As VZaiChohyoOrderExData _
                                              , ByVal bumonGokeiZanData As CZaiBumonGokeiZandakaData _
                                              , ByVal bumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData _
                                              , ByVal komonsakiBumonInfoDataRow() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow _
                                              , ByVal outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow _
                                              , ByVal tsukisuData As CZaiTsukisuData _
                                              , ByVal tsukisuFrom As Integer _
                                              , ByVal haifuGakuSettei As Integer _
                                              , ByVal hyojiKingaku As Integer _
                                              , ByVal kessanShiwake As Integer _
                                              , ByVal shutsuKingaku As Integer _
                                              , ByVal bumonRengetsuOutputHeaderData As CZaiBumonRengetsuOutputFormHeaderData) _
                                              As CZaiBumonRengetsuOutputFormMeisaiData
        '部門月計残高データ部門別
        Dim zandakaData As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        '部門月計科目予算データ部門別
        Dim yosanData As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        '該当処理用明細データデーブル
        Dim rengetsuOutputFormMeisaiDataRow As CZaiBumonRengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisaiRow = Nothing
        ' Holds an unscaled copy of the latest output row, which is handed to GetHyokaEdaBan.
        Dim rengetsuOutputFormMeisaiDataHyOtRow As CZaiBumonRengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisaiRow = Nothing
        ' The result set that is returned at the end. Parent rows are added to it inside the loop.
        ' The same object is also handed to GetEdaBan and GetHyokaEdaBan, so any rows those
        ' methods add end up in the same table, right after the parent row that caused the call.
        Dim rengetsuOutputFormMeisaiData As New CZaiBumonRengetsuOutputFormMeisaiData()
        ' Holds the KamokuKbn value for the single-ID filters. It is declared outside the loop and
        ' only assigned when GyoKbn is "0" or "2". For any other GyoKbn it keeps the value left by
        ' an earlier group, or 0 on the first group.
        Dim gyoKbn As Integer
        ' Index into select_kou of the layout row that supplies the line's name, code, GyoRenban
        ' and SeifuKbn. It is reset to 0 just before each parent row is built. The same value is
        ' passed on to GetEdaBan and GetHyokaEdaBan, so those calls see the layout row chosen
        ' here.
        Dim outputRow As Integer
        Dim addFlagData1 As Integer
        'ゼロ件対応変数
        Dim zandakaDataFlag As Boolean = False
        ' Set to True when the hyojiKingaku 1 path finds budget rows for the current line.
        ' Together with zandakaDataFlag, it decides whether GokeiKamokuYosanData runs and whether
        ' a parent row is attempted.
        Dim yosanDataFlag As Boolean = False
        '明細行出力フラグ
        Dim addFlag As Boolean = False
        '===ADD START===
        Dim select_sme As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

        ' Holds the IDs that trigger branch rows. Each slot is compared by value with the first
        ' layout row's InyoKamokuNaibuID after the parent row is added. The slot index, not the
        ' ID, chooses which branch method runs.
        Dim addFlagData() As Integer


        ' New Integer(17) makes 18 slots, indexed 0 to 17. The lookups fill slots 0 to 16, so slot
        ' 17 keeps its default of 0. The comparison loop at the end walks all 18 slots, so a
        ' layout row whose InyoKamokuNaibuID is 0 matches slot 17 and goes to GetEdaBan.
        addFlagData = New Integer(17) {}

        ' These two logic objects serve only the ID lookups below. They are not used again after
        ' the Try block.
        Dim zaiFwGokeiKamokuLogic1 As ZaiFwGokeiKamokuLogic
        Dim zaiFwKanjoKamokuLogic1 As ZaiFwKanjoKamokuLogic
        ' The IDs are looked up once per call, before the loop. Slots 0–12 use
        ' GetGokeiEdabanID and slots 13–16 use GetEdabanID. Each slot is later compared with
        ' the first layout row of a line to decide on branch rows. Slot order matters, because
        ' indices 4 and 9 select GetHyokaEdaBan.
        Try
            ' Both objects are created inside the Try, so the Finally clears the references
            ' whether or not a lookup throws. There is no Catch, so a failing lookup ends the
            ' whole method with that exception and no detail table is returned.
            zaiFwGokeiKamokuLogic1 = New ZaiFwGokeiKamokuLogic()
            zaiFwKanjoKamokuLogic1 = New ZaiFwKanjoKamokuLogic()

            ' GetGokeiEdabanID receives the totals-account logic, the user context and a fixed key
            ' string, and returns an Integer ID. Slots 0 to 12 all come from this lookup.
            addFlagData(0) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "UriageGenka")
            addFlagData(1) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "Hankanhi")
            addFlagData(2) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "EigyogaiHiyo")
            addFlagData(3) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "TokubetsuSonshitsu")
            addFlagData(4) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "EigyoSonneki")
            addFlagData(5) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "Zairyohi")
            addFlagData(6) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "Romuhi")
            addFlagData(7) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "Keihi")
            addFlagData(8) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "Gaichuhi")
            addFlagData(9) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "TokiSeizoGenka")
            addFlagData(10) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "JunUriage")
            addFlagData(11) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "EigyogaiShueki")
            addFlagData(12) = Me.GetGokeiEdabanID(zaiFwGokeiKamokuLogic1, userContext, "TokubetsuRieki")

            ' Slots 13 to 16 come from GetEdabanID with the account logic, not from the totals
            ' lookup. Their IDs are still compared against the same InyoKamokuNaibuID field of the
            ' layout rows.
            addFlagData(13) = Me.GetEdabanID(zaiFwKanjoKamokuLogic1, userContext, "ShikakarihinKishuTanaoroshi")
            addFlagData(14) = Me.GetEdabanID(zaiFwKanjoKamokuLogic1, userContext, "ShikakarihinKimatsuTanaoroshi")
            addFlagData(15) = Me.GetEdabanID(zaiFwKanjoKamokuLogic1, userContext, "TakanjoUkeiredaka")
            addFlagData(16) = Me.GetEdabanID(zaiFwKanjoKamokuLogic1, userContext, "TakanjoFurikaedaka")
        Finally
            ' Only the local references are cleared here. The IDs already written into addFlagData
            ' stay in place for the whole loop.
            zaiFwGokeiKamokuLogic1 = Nothing
            zaiFwKanjoKamokuLogic1 = Nothing
        End Try

        'ＨｙＯｔ 別科目の場合に別計算 ADD START
        Dim title_flg As String
        ' Only the first header row is read, both here and for each detail row's BumonCode,
        ' Tsukisu and TitleKbn, so the header must contain at least one row.
        If bumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).TitleKbn = 1 Then
            ' title_flg is a DataTable.Select filter expression, not a display value. It is used
            ' twice: as the whole filter for the sorted list of all layout rows, and as the first
            ' term of each group's filter.
            title_flg = "(HyoKbn = 1)"
        Else
            title_flg = "(HyoKbn = 2)"
        End If

        ' The header's TitleKbn chooses the layout: 1 selects HyoKbn 1, and any other value
        ' selects HyoKbn 2. GyoRenban comes first in the sort so that all rows of one report
        ' line are adjacent, which the group skip at the end of the loop relies on.
        select_sme = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(title_flg, "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        ' The upper bound is evaluated once. The index is also moved forward inside the body at
        ' the end of each pass, so each pass handles one whole GyoRenban group rather than one
        ' layout row.
        For i As Integer = 0 To select_sme.Length - 1

            ' addFlag is cleared for every group, but the output row variable still holds the
            ' row of an earlier group. Only addFlag keeps that old row from being added or
            ' branched a second time.
            addFlag = False

            ' Holds all layout rows of the current report line. One row means a single ID;
            ' several rows mean the line covers several IDs and the OR filter below is used.
            Dim select_kou() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
                CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("{0} AND GyoRenban = {1}", _
                                                                                 title_flg, select_sme(i).GyoRenban), _
                                                                                 "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            ' hyojiKingaku 1 reads both actual balances and budgets, and computes ratios and
            ' flags. hyojiKingaku 2, below, reads budgets only. Any other value skips both blocks,
            ' so no parent row is built for any group.
            If hyojiKingaku = 1 Then
                ' Both are declared with an initializer inside the block, so they start False on
                ' every pass. tasuchek later decides whether a GyoKbn "0" line may print the
                ' "****" mask.
                Dim tasuchek As Boolean = False
                Dim tasuchekYR As Boolean = False
                ' A line backed by one layout row is looked up with an exact three-term filter.
                ' Its result is used as it is, without GetZandakaData. For example, ID 101 in
                ' department 5 on a GyoKbn "2" line gives "GokeiNaibuID = 101 AND BumonNaibuID = 5
                ' AND KamokuKbn = 1".
                If select_kou.Length = 1 Then
                    ' GyoKbn "0" is looked up as KamokuKbn 0, and GyoKbn "2" as KamokuKbn 1.
                    If select_kou(0).GyoKbn.Equals("0") Then
                        gyoKbn = 0
                    ElseIf select_kou(0).GyoKbn.Equals("2") Then
                        gyoKbn = 1
                    End If
                    zandakaData = CType(bumonGokeiZanData.C_ZaiBumonGokeiZandaka.Select(String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = {2}", select_kou(0).InyoKamokuNaibuID _
                                                                                                       , bumonNaibuID, gyoKbn)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
                    ' An empty result leaves zandakaDataFlag unchanged here, so the flag only ever
                    ' moves to True on this path.
                    If zandakaData.Length <> 0 Then
                        zandakaDataFlag = True
                        tasuchek = False
                    End If
                ElseIf select_kou.Length > 1 Then
                    ' Builds a DataTable.Select filter over every ID of the line. For example,
                    ' IDs 101 and 102 in department 5 with GyoKbn "0" give "(GokeiNaibuID =
                    ' 101 OR GokeiNaibuID = 102)  AND BumonNaibuID = 5 AND KamokuKbn = 0". The
                    ' GyoKbn of the first row sets KamokuKbn for the whole line. A GyoKbn
                    ' other than "0" or "2" adds no KamokuKbn term.
                    Dim builder As New System.Text.StringBuilder()
                    ' The parentheses group the OR terms, so the department and KamokuKbn terms
                    ' apply to every ID. DataTable expressions bind AND more tightly than OR, so
                    ' without the grouping those terms would apply only to the last ID.
                    builder.Append("(")
                    For j As Integer = 0 To select_kou.Length - 1
                        builder.AppendFormat("GokeiNaibuID = {0}", select_kou(j).InyoKamokuNaibuID)
                        If j = select_kou.Length - 1 Then
                            ' The closing ") " followed by " AND" leaves two spaces in the
                            ' expression, which the DataTable expression parser accepts.
                            builder.Append(") ")
                        Else
                            builder.Append(" OR ")
                        End If
                    Next

                    builder.AppendFormat(" AND BumonNaibuID = {0}", bumonNaibuID)
                    If select_kou(0).GyoKbn.Equals("0") Then
                        builder.Append(" AND KamokuKbn = 0")
                    ElseIf select_kou(0).GyoKbn.Equals("2") Then
                        builder.Append(" AND KamokuKbn = 1")
                    End If
                    ' No sort order is given, so the rows come back in the table's own order. Any
                    ' choice of which row comes first is left to GetZandakaData and
                    ' GokeiZandakaData.
                    zandakaData = CType(bumonGokeiZanData.C_ZaiBumonGokeiZandaka.Select(builder.ToString()), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
                    ' GetZandakaData runs only on a non-empty result. Its return value decides
                    ' whether the line counts as having actual data.
                    If zandakaData.Length <> 0 Then
                        ' GetZandakaData receives the month count, the two amount-mode switches,
                        ' every layout row of the line and the rows just found. Its returned array
                        ' replaces zandakaData for all later steps.
                        zandakaData = Me.GetZandakaData(tsukisu, kessanShiwake, shutsuKingaku, select_kou, zandakaData)
                    End If

                    If zandakaData.Length <> 0 Then
                        zandakaDataFlag = True
                        ' If more than one row survives GetZandakaData, tasuchek is set. On a
                        ' GyoKbn "0" line, this lets CodeOutputKbn "0" print "****" in place
                        ' of the account code.
                        If zandakaData.Length > 1 Then
                            tasuchek = True
                        Else
                            tasuchek = False
                        End If
                    End If
                Else
                    zandakaDataFlag = False
                End If

                ' The budget lookup repeats the actual-balance lookup, with the same filter shape,
                ' against the budget table. The two data sets are therefore matched on the same
                ' IDs, department and KamokuKbn.
                If select_kou.Length = 1 Then
                    If select_kou(0).GyoKbn.Equals("0") Then
                        gyoKbn = 0
                    ElseIf select_kou(0).GyoKbn.Equals("2") Then
                        gyoKbn = 1
                    End If

                    ' A single-ID line uses the Select result as it is. Only multi-ID lines go
                    ' through GetYosanData.
                    yosanData = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = {2}", select_kou(0).InyoKamokuNaibuID _
                                                                                                       , bumonNaibuID, gyoKbn)), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())
                    If Not yosanData Is Nothing Then
                        If yosanData.Length <> 0 Then
                            yosanDataFlag = True
                            tasuchekYR = False
                        End If
                    End If
                ElseIf select_kou.Length > 1 Then
                    ' Builds the same OR filter as the actual-balance branch. A change to one
                    ' filter has to be made in both places, and in the budget-only branch as well,
                    ' or the two tables will be read for different IDs.
                    Dim builder As New System.Text.StringBuilder()
                    builder.Append("(")
                    For j As Integer = 0 To select_kou.Length - 1
                        builder.AppendFormat("GokeiNaibuID = {0}", select_kou(j).InyoKamokuNaibuID)
                        If j = select_kou.Length - 1 Then
                            builder.Append(") ")
                        Else
                            builder.Append(" OR ")
                        End If
                    Next
                    builder.AppendFormat(" AND BumonNaibuID = {0}", bumonNaibuID)
                    If select_kou(0).GyoKbn.Equals("0") Then
                        builder.Append(" AND KamokuKbn = 0")
                    ElseIf select_kou(0).GyoKbn.Equals("2") Then
                        builder.Append(" AND KamokuKbn = 1")
                    End If
                    yosanData = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(builder.ToString()), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

                    If yosanData.Length <> 0 Then
                        ' GetYosanData is given tsukisu and hyojiKingaku instead of the two
                        ' amount-mode switches, and its result replaces yosanData.
                        yosanData = Me.GetYosanData(tsukisu, hyojiKingaku, select_kou, yosanData)
                    End If

                    If Not yosanData Is Nothing Then
                        If yosanData.Length <> 0 Then
                            yosanDataFlag = True
                            If yosanData.Length > 1 Then
                                tasuchekYR = True
                            Else
                                tasuchekYR = False
                            End If
                        End If
                    End If
                Else
                    yosanDataFlag = False
                End If

                ' Either table having rows is enough to go on, so a line with a budget but no
                ' actuals still produces a row. Its actual-amount columns then come out null.
                If zandakaDataFlag OrElse yosanDataFlag Then
                    If zandakaDataFlag Then
                        ' GokeiZandakaData gets the same mode arguments and layout rows as
                        ' GetZandakaData, and its result replaces zandakaData. Only element 0 of
                        ' that result is read from here on, for the amounts and for the ID match.
                        zandakaData = Me.GokeiZandakaData(tsukisu, kessanShiwake, shutsuKingaku, select_kou, zandakaData)
                    End If

                    If yosanDataFlag Then
                        ' GokeiKamokuYosanData gets only tsukisu and the layout rows along with
                        ' the budget rows. Element 0 of its result supplies every budget figure
                        ' below.
                        yosanData = Me.GokeiKamokuYosanData(tsukisu, select_kou, yosanData)
                    End If

                    ' A row is built only when actual rows or budget rows remain after
                    ' GokeiZandakaData or GokeiKamokuYosanData. If neither remains, addFlag
                    ' stays False and nothing is added for this GyoRenban.
                    If (zandakaData IsNot Nothing AndAlso zandakaData.Length <> 0) _
                        OrElse (yosanData IsNot Nothing AndAlso yosanData.Length <> 0) Then
                        ' outputRow is reset before matching. If neither table's first row matches
                        ' a layout row, the line uses layout row 0.
                        outputRow = 0
                        '明細行出力フラグ設定
                        addFlag = True

                        '出力用行作成
                        rengetsuOutputFormMeisaiDataRow = rengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisai.NewC_ZaiBumonRengetsuOutputFormMeisaiRow()

                        ' outputRow points to the layout row whose InyoKamokuNaibuID equals
                        ' the first data row's GokeiNaibuID, and defaults to 0. The
                        ' actual-data match runs second, so it wins over the budget match when
                        ' both exist. The chosen row supplies GyoRenban, the name, the code
                        ' and SeifuKbn.
                        If Not yosanData Is Nothing Then
                            If yosanData.Length <> 0 Then
                                ' Finds the budget match first. The actual-balance loop below may
                                ' then overwrite outputRow, which gives actual data the final say.
                                For j As Integer = 0 To select_kou.Length - 1
                                    '科目内部ＩＤが同一の場合
                                    If yosanData(0).GokeiNaibuID = select_kou(j).InyoKamokuNaibuID Then
                                        outputRow = j
                                        Exit For
                                    End If
                                Next
                            End If
                        End If

                        If zandakaData.Length <> 0 Then
                            For j As Integer = 0 To select_kou.Length - 1

                                '科目内部ＩＤが同一の場合
                                If zandakaData(0).GokeiNaibuID = select_kou(j).InyoKamokuNaibuID Then
                                    outputRow = j
                                    Exit For
                                End If
                            Next
                        End If

                        ' The department code, month count and TitleKbn come from header row 0, so
                        ' every parent row of this call carries the same three values.
                        rengetsuOutputFormMeisaiDataRow.BumonCode = bumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).BumonCode
                        rengetsuOutputFormMeisaiDataRow.Tsukisu = bumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).Tsukisu
                        rengetsuOutputFormMeisaiDataRow.TitleKbn = bumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).TitleKbn
                        ' All rows of select_kou share one GyoRenban because of the group filter,
                        ' so this value does not depend on which layout row outputRow picked.
                        rengetsuOutputFormMeisaiDataRow.GyoRenban = select_kou(outputRow).GyoRenban
                        ' A parent line always carries Edaban 0.
                        rengetsuOutputFormMeisaiDataRow.Edaban = 0
                        ' Only GyoKbn "0" and "2" set a name and code. A line with any other
                        ' GyoKbn is still added, but with KamokuName and KamokuCode left unset.
                        If select_kou(outputRow).GyoKbn.Equals("0") Then
                            ' The "****" mask applies only when several rows survived. A line
                            ' backed by a single row always prints its own KamokuCode.
                            If tasuchek Then

                                ' Both branches assign the same display name, so the name is set
                                ' whenever either array still holds rows. The checks only skip the
                                ' assignment when both are empty.
                                If (zandakaData IsNot Nothing AndAlso zandakaData.Length <> 0) Then
                                    rengetsuOutputFormMeisaiDataRow.KamokuName = RemoveAllSpace(select_kou(outputRow).KamokuHyojiName)
                                ElseIf (yosanData IsNot Nothing AndAlso yosanData.Length <> 0) Then
                                    rengetsuOutputFormMeisaiDataRow.KamokuName = RemoveAllSpace(select_kou(outputRow).KamokuHyojiName)
                                End If

                                ' CodeOutputKbn "0" replaces the code with "****". Any other value
                                ' prints the layout row's KamokuCode even when several rows
                                ' survived.
                                If select_kou(outputRow).CodeOutputKbn.Equals("0") Then
                                    rengetsuOutputFormMeisaiDataRow.KamokuCode = "****"
                                Else
                                    rengetsuOutputFormMeisaiDataRow.KamokuCode = select_kou(outputRow).KamokuCode.ToString()
                                End If
                            Else
                                '帳票上表示区分
                                ' 表示区分
                                rengetsuOutputFormMeisaiDataRow.KamokuName = RemoveAllSpace(select_kou(outputRow).KamokuHyojiName)
                                rengetsuOutputFormMeisaiDataRow.KamokuCode = select_kou(outputRow).KamokuCode.ToString()

                            End If


                        ElseIf select_kou(outputRow).GyoKbn.Equals("2") Then
                            ' GyoKbn "2" lines print the GokeiHyojiName and leave the code
                            ' null.
                            rengetsuOutputFormMeisaiDataRow.KamokuName = RemoveAllSpace(select_kou(outputRow).GokeiHyojiName)
                            ' Total lines carry no account code. The code column is set to null
                            ' rather than to an empty string.
                            rengetsuOutputFormMeisaiDataRow.SetKamokuCodeNull()
                        End If
                        ' 年度予算額設定
                        If yosanData.Length = 0 Then
                            rengetsuOutputFormMeisaiDataRow.SetYosanKingakuNull()
                        Else
                            '期内取得処理の場合のみ設定値を非表示（全て０）
                            If rengetsuOutputFormMeisaiDataRow.TitleKbn = 1 AndAlso rengetsuOutputFormMeisaiDataRow.GyoRenban = 48 Then
                                rengetsuOutputFormMeisaiDataRow.SetYosanKingakuNull()
                            ElseIf rengetsuOutputFormMeisaiDataRow.TitleKbn = 2 AndAlso rengetsuOutputFormMeisaiDataRow.GyoRenban = 53 Then
                                rengetsuOutputFormMeisaiDataRow.SetYosanKingakuNull()
                            Else
                                ' The annual budget comes from the first surviving budget row's
                                ' NenYosanGaku, not from adding up its monthly columns.
                                rengetsuOutputFormMeisaiDataRow.YosanKingaku = yosanData(0).NenYosanGaku
                            End If
                        End If

                        ' addFlagData1 holds the GyoRenban. The Select Case ranges below are
                        ' GyoRenban numbers, not addFlagData indices.
                        addFlagData1 = rengetsuOutputFormMeisaiDataRow.GyoRenban

                        ' 累計金額設定
                        If zandakaData.Length <> 0 Then

                            ' kessanShiwake 1 reads the plain Zandaka columns and 0 reads the
                            ' KessanNashi columns. Any other value leaves RuikeiKingaku unset.
                            If kessanShiwake = 1 Then

                                ' The year-to-date amount is the Zandaka column for month tsukisu.
                                ' For example, tsukisu 6 reads the month-6 column, through the
                                ' same prefix and suffix pair used below for the monthly figures.
                                rengetsuOutputFormMeisaiDataRow.RuikeiKingaku = Me.GetKingaku(tsukisu, "Zandaka", "", zandakaData(0))
                            ElseIf kessanShiwake = 0 Then

                                rengetsuOutputFormMeisaiDataRow.RuikeiKingaku = Me.GetKingaku(tsukisu, "Zandaka", "KessanNashi", zandakaData(0))
                            End If

                            If hyojiKingaku = 1 Then

                                If rengetsuOutputFormMeisaiDataRow.YosanKingaku <> 0 Then

                                    ' waricheck is a Double while the amounts are Decimal. Option
                                    ' Strict Off lets the Decimal quotient narrow into Double
                                    ' without a cast.
                                    Dim waricheck As Double


                                    ' Compares the year-to-date amount with the annual budget.
                                    ' For example, 850,000 of 1,000,000 gives 85, which sets
                                    ' "&" on a line in the first group. This is only reached
                                    ' when the annual budget is not zero, so it never divides
                                    ' by zero.
                                    waricheck = (rengetsuOutputFormMeisaiDataRow.RuikeiKingaku / rengetsuOutputFormMeisaiDataRow.YosanKingaku) * 100

                                    '20130110 損益庁に表示区分が１の場合　累計欄に"#"表示
                                    If rengetsuOutputFormMeisaiDataRow.TitleKbn = 1 Then
                                        ' Under TitleKbn 1, GyoRenban 1–7, 16, 48, 49, 51, 53
                                        ' and 54 are flagged for falling short: below 80 (but
                                        ' not 0) gives "#", and 80 up to 100 gives "&".
                                        ' GyoRenban 8–15, 17–47, 50 and 52 are flagged for
                                        ' running over: 100 up to 120 gives "*", and 120 or
                                        ' more gives "@". Any other line gets no flag. The
                                        ' same table is repeated for WariaiChk and for each
                                        ' month's flag, so all three must change together.
                                        Select Case addFlagData1
                                            Case 1 To 7, 16, 48, 49, 51, 53, 54

                                                If waricheck <> 0 AndAlso waricheck < 80 Then
                                                    rengetsuOutputFormMeisaiDataRow.RuikeiChk = "#"
                                                ElseIf (waricheck >= 80 AndAlso waricheck < 100) Then
                                                    rengetsuOutputFormMeisaiDataRow.RuikeiChk = "&"
                                                Else
                                                    rengetsuOutputFormMeisaiDataRow.SetRuikeiChkNull()
                                                End If
                                            Case 8 To 15, 17 To 47, 50, 52
                                                If (waricheck >= 100 AndAlso waricheck < 120) Then
                                                    rengetsuOutputFormMeisaiDataRow.RuikeiChk = "*"
                                                ElseIf waricheck >= 120 Then
                                                    rengetsuOutputFormMeisaiDataRow.RuikeiChk = "@"
                                                Else
                                                    rengetsuOutputFormMeisaiDataRow.SetRuikeiChkNull()
                                                End If
                                            Case Else
                                                rengetsuOutputFormMeisaiDataRow.SetRuikeiChkNull()
                                        End Select
                                    ElseIf rengetsuOutputFormMeisaiDataRow.TitleKbn = 2 Then
                                        ' Under TitleKbn 2, only the over-budget test applies,
                                        ' and only to GyoRenban 1–52.
                                        Select Case addFlagData1
                                            ' TitleKbn 2 uses the same 100 and 120 bounds.
                                            ' GyoRenban 53 and higher fall to Case Else and get no
                                            ' year-to-date flag.
                                            Case 1 To 52
                                                If (waricheck >= 100 AndAlso waricheck < 120) Then
                                                    rengetsuOutputFormMeisaiDataRow.RuikeiChk = "*"

                                                ElseIf waricheck >= 120 Then
                                                    rengetsuOutputFormMeisaiDataRow.RuikeiChk = "@"
                                                Else
                                                    rengetsuOutputFormMeisaiDataRow.SetRuikeiChkNull()
                                                End If
                                            Case Else
                                                rengetsuOutputFormMeisaiDataRow.SetRuikeiChkNull()
                                        End Select
                                    Else
                                        ' A TitleKbn other than 1 or 2 clears the flag instead of
                                        ' leaving a stale value.
                                        rengetsuOutputFormMeisaiDataRow.SetRuikeiChkNull()
                                    End If

                                End If
                            End If

                        Else
                            ' A line with budget rows but no actual rows reaches this point. Both
                            ' the year-to-date amount and its flag are cleared to null, so neither
                            ' shows on the report.
                            rengetsuOutputFormMeisaiDataRow.SetRuikeiKingakuNull()
                            rengetsuOutputFormMeisaiDataRow.SetRuikeiChkNull()
                        End If
                        ' Both sums are declared with an initializer inside the group, so they
                        ' start at 0 for every line.
                        Dim yosanSum As Decimal = 0
                        Dim ruikeiSum As Decimal = 0
                        ' 割合
                        If (yosanData IsNot Nothing) AndAlso (yosanData.Length <> 0) Then
                            ' Wariai divides the year-to-date amount by the budget of months 1
                            ' to tsukisu, or all 12 months when tsukisu equals ChohyoNumber.
                            ' RuikeiChk, by contrast, uses the annual budget. For example,
                            ' 1,234 against a 1,500 sum is 82.266…, which is passed to
                            ' RoundDown at 2 places. A zero budget sum gives Wariai 0, which
                            ' matches no flag band.
                            If tsukisu = ChohyoNumber Then
                                For k As Integer = 1 To 12
                                    ' GetYosanKingaku is given a month number, the "YosanGaku"
                                    ' prefix and an empty suffix. It is read here from the first
                                    ' surviving budget row, as for the annual figure.
                                    yosanSum += Me.GetYosanKingaku(k, "YosanGaku", "", yosanData(0))
                                Next
                            Else
                                For k As Integer = 1 To tsukisu
                                    yosanSum += Me.GetYosanKingaku(k, "YosanGaku", "", yosanData(0))
                                Next
                            End If
                            ' ruikeiSum is taken from the row after RuikeiKingaku was set above.
                            ' The ratio therefore uses the same Zandaka or KessanNashi choice that
                            ' kessanShiwake made for the year-to-date column.
                            ruikeiSum = rengetsuOutputFormMeisaiDataRow.RuikeiKingaku

                            If yosanSum = 0 Then
                                rengetsuOutputFormMeisaiDataRow.Wariai = 0
                            Else
                                rengetsuOutputFormMeisaiDataRow.Wariai = Math.RoundDown((ruikeiSum / yosanSum) * 100, 2)
                            End If
                            '20130110 損益庁に表示区分が１の場合　割合欄に"#"表示
                            If rengetsuOutputFormMeisaiDataRow.TitleKbn = 1 Then
                                Select Case addFlagData1
                                    Case 1 To 7, 16, 48, 49, 51, 53, 54
                                        ' The Wariai flags test the stored Wariai value after
                                        ' RoundDown, so the flag matches the two-place figure
                                        ' printed on the report. The bands are the same as for
                                        ' RuikeiChk: 79.99 gives "#" and 80 gives "&".
                                        If (rengetsuOutputFormMeisaiDataRow.Wariai < 80 AndAlso rengetsuOutputFormMeisaiDataRow.Wariai <> 0) Then
                                            rengetsuOutputFormMeisaiDataRow.WariaiChk = "#"
                                        ElseIf (80 <= rengetsuOutputFormMeisaiDataRow.Wariai AndAlso rengetsuOutputFormMeisaiDataRow.Wariai < 100) Then
                                            rengetsuOutputFormMeisaiDataRow.WariaiChk = "&"
                                        Else
                                            rengetsuOutputFormMeisaiDataRow.SetWariaiChkNull()
                                        End If
                                    Case 8 To 15, 17 To 47, 50, 52
                                        If (100 <= rengetsuOutputFormMeisaiDataRow.Wariai AndAlso rengetsuOutputFormMeisaiDataRow.Wariai < 120) Then
                                            rengetsuOutputFormMeisaiDataRow.WariaiChk = "*"
                                        ElseIf 120 <= rengetsuOutputFormMeisaiDataRow.Wariai Then
                                            rengetsuOutputFormMeisaiDataRow.WariaiChk = "@"
                                        Else
                                            rengetsuOutputFormMeisaiDataRow.SetWariaiChkNull()
                                        End If
                                    Case Else
                                        rengetsuOutputFormMeisaiDataRow.SetWariaiChkNull()
                                End Select
                            ElseIf rengetsuOutputFormMeisaiDataRow.TitleKbn = 2 Then
                                Select Case addFlagData1
                                    Case 1 To 52
                                        If (100 <= rengetsuOutputFormMeisaiDataRow.Wariai AndAlso rengetsuOutputFormMeisaiDataRow.Wariai < 120) Then
                                            rengetsuOutputFormMeisaiDataRow.WariaiChk = "*"
                                        ElseIf 120 <= rengetsuOutputFormMeisaiDataRow.Wariai Then
                                            rengetsuOutputFormMeisaiDataRow.WariaiChk = "@"
                                        Else
                                            rengetsuOutputFormMeisaiDataRow.SetWariaiChkNull()
                                        End If
                                    Case Else
                                        rengetsuOutputFormMeisaiDataRow.SetWariaiChkNull()
                                End Select
                            Else
                                rengetsuOutputFormMeisaiDataRow.SetWariaiChkNull()
                            End If

                        Else
                            ' Without budget rows, Wariai is 0 and WariaiChk is not touched
                            ' here.
                            rengetsuOutputFormMeisaiDataRow.Wariai = 0
                        End If


                        ' 金額１～１２
                        '１月ー１２月の列数分ループ
                        For month As Integer = 1 To 12
                            ' Each month starts from zero, because these locals are declared with
                            ' initializers inside the month loop.
                            Dim yosanKingaku As Decimal = 0
                            Dim kingaku As Decimal = 0
                            ' The month's amount and flag columns are addressed by name,
                            ' "Kingaku1" to "Kingaku12" and "Chk1" to "Chk12". Renaming a typed
                            ' column would make the row indexer throw.
                            Dim kingakuColumnName As String = String.Format("Kingaku{0}", month)
                            Dim kingakuTemp As Decimal = 0
                            Dim chkColumnName As String = String.Format("Chk{0}", month)
                            Dim warichek As Double = 0

                            '月が指定月数以下の場合に正常の処理を行う
                            Dim yearMonthData = bumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0)(String.Format("Nen{0}", month))
                            ' A null Nen column in header row 0 marks a month that is not shown.
                            ' Both of its cells are blanked and no amount is read for it.
                            If yearMonthData IsNot DBNull.Value Then

                                If (zandakaData IsNot Nothing AndAlso zandakaData.Length <> 0) Then
                                    ' For months 1–11, shutsuKingaku 1 takes that month's
                                    ' HasseiGaku and shutsuKingaku 2 takes that month's
                                    ' Zandaka. Each reads the KessanNashi columns when
                                    ' kessanShiwake is 0.
                                    If month <> 12 Then
                                        If shutsuKingaku = 1 AndAlso kessanShiwake = 1 Then

                                            ' For months 1 to 11 the four shutsuKingaku and
                                            ' kessanShiwake pairs each read one column. Any other
                                            ' combination leaves kingakuTemp at 0, which is
                                            ' written as 0 and then blanks that month's flag.
                                            kingakuTemp = Me.GetKingaku(month, "HasseiGaku", "", zandakaData(0))
                                        ElseIf shutsuKingaku = 1 AndAlso kessanShiwake = 0 Then

                                            kingakuTemp = Me.GetKingaku(month, "HasseiGaku", "KessanNashi", zandakaData(0))
                                        ElseIf shutsuKingaku = 2 AndAlso kessanShiwake = 1 Then

                                            kingakuTemp = Me.GetKingaku(month, "Zandaka", "", zandakaData(0))
                                        ElseIf shutsuKingaku = 2 AndAlso kessanShiwake = 0 Then

                                            kingakuTemp = Me.GetKingaku(month, "Zandaka", "KessanNashi", zandakaData(0))

                                        End If
                                    ElseIf month = 12 Then
                                        ' December is handled differently. With shutsuKingaku
                                        ' 1 and tsukisu equal to ChohyoNumber, period 13 is
                                        ' added into December, so 40,000 plus 5,000 shows
                                        ' 45,000. With shutsuKingaku 2, December takes the
                                        ' Zandaka for month tsukisu, the same figure as
                                        ' RuikeiKingaku.
                                        If shutsuKingaku = 1 AndAlso kessanShiwake = 1 Then
                                            If tsukisu = ChohyoNumber Then
                                                kingakuTemp = zandakaData(0).HasseiGaku12 + zandakaData(0).HasseiGaku13
                                            Else

                                                kingakuTemp = zandakaData(0).HasseiGaku12
                                            End If

                                        ElseIf shutsuKingaku = 1 AndAlso kessanShiwake = 0 Then
                                            If tsukisu = ChohyoNumber Then
                                                kingakuTemp = zandakaData(0).HasseiGaku12KessanNashi + zandakaData(0).HasseiGaku13KessanNashi
                                            Else

                                                kingakuTemp = zandakaData(0).HasseiGaku12KessanNashi
                                            End If


                                        ElseIf shutsuKingaku = 2 AndAlso kessanShiwake = 1 Then

                                            kingakuTemp = Me.GetKingaku(tsukisu, "Zandaka", "", zandakaData(0))
                                        ElseIf shutsuKingaku = 2 AndAlso kessanShiwake = 0 Then

                                            kingakuTemp = Me.GetKingaku(tsukisu, "Zandaka", "KessanNashi", zandakaData(0))
                                        End If
                                    End If
                                    ' The amount is written even when it is 0. The zero test just
                                    ' below then leaves the month's flag blank.
                                    rengetsuOutputFormMeisaiDataRow(kingakuColumnName) = kingakuTemp
                                Else
                                    ' Without actual rows, every shown month gets a null amount.
                                    ' The zero test below then also skips that month's budget
                                    ' comparison.
                                    rengetsuOutputFormMeisaiDataRow(kingakuColumnName) = DBNull.Value
                                End If
                                '該当列の情報として金額が存在しない又は金額が0の場合にそのチェック列は空白
                                If rengetsuOutputFormMeisaiDataRow(kingakuColumnName) Is DBNull.Value _
                                    OrElse NDec(rengetsuOutputFormMeisaiDataRow(kingakuColumnName)) = 0 Then
                                    ' A missing or zero amount leaves the month's flag blank
                                    ' and skips the budget comparison for that month.
                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                                    Continue For
                                End If

                                If (yosanData IsNot Nothing AndAlso yosanData.Length <> 0) Then
                                    ' Both branches under shutsuKingaku 1 read the budget for this
                                    ' month alone, so a single month's amount is compared with a
                                    ' single month's budget.
                                    If shutsuKingaku = 1 Then
                                        If tsukisu = ChohyoNumber Then
                                            yosanKingaku = Me.GetYosanKingaku(month, "YosanGaku", "", yosanData(0))
                                        Else
                                            yosanKingaku = Me.GetYosanKingaku(month, "YosanGaku", "", yosanData(0))
                                        End If
                                    Else
                                        ' For shutsuKingaku 2, the budget is summed from month
                                        ' 1 through this month (all 12 months when tsukisu
                                        ' equals ChohyoNumber), so a running amount is
                                        ' compared with a running budget. For June this sums
                                        ' months 1–6.
                                        If tsukisu = ChohyoNumber Then
                                            For j As Integer = 1 To 12
                                                yosanKingaku += Me.GetYosanKingaku(j, "YosanGaku", "", yosanData(0))
                                            Next
                                        Else
                                            For j As Integer = 1 To month
                                                yosanKingaku += Me.GetYosanKingaku(j, "YosanGaku", "", yosanData(0))
                                            Next
                                        End If
                                    End If

                                    ' The amount is read back from the row through NDec, so the
                                    ' ratio uses exactly the figure that was stored for the month.
                                    kingaku = NDec(rengetsuOutputFormMeisaiDataRow(kingakuColumnName))

                                    '金額の計算
                                    If yosanKingaku = 0 Then
                                        warichek = 0
                                    Else
                                        ' For example, 950 against 1,000 gives 95. A zero
                                        ' budget gives 0, which never sets a flag.
                                        warichek = Math.RoundDown(kingaku / yosanKingaku * 100, 2)
                                    End If
                                    '20130110 損益庁に表示区分が１の場合　各月欄に"#"表示
                                    If rengetsuOutputFormMeisaiDataRow.TitleKbn = 1 Then
                                        Select Case addFlagData1
                                            Case 1 To 7, 16, 48, 49, 51, 53, 54
                                                If warichek < 80 AndAlso warichek <> 0 Then
                                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = "#"
                                                ElseIf 80 <= warichek AndAlso warichek < 100 Then
                                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = "&"
                                                Else
                                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                                                End If
                                            Case 8 To 15, 17 To 47, 50, 52
                                                If 100 <= warichek AndAlso warichek < 120 Then
                                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = "*"
                                                ElseIf 120 <= warichek Then
                                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = "@"
                                                Else
                                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                                                End If
                                            Case Else
                                                rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                                        End Select
                                    ElseIf rengetsuOutputFormMeisaiDataRow.TitleKbn = 2 Then
                                        Select Case addFlagData1
                                            Case 1 To 52
                                                If 100 <= warichek AndAlso warichek < 120 Then
                                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = "*"
                                                ElseIf 120 <= warichek Then
                                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = "@"
                                                Else
                                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                                                End If
                                            Case Else
                                                rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                                        End Select
                                    Else
                                        rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                                    End If

                                Else
                                    ' Without budget rows the month's amount is still shown, but
                                    ' its flag is left blank.
                                    rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                                End If
                            Else
                                '年月が存在しない場合は空白
                                rengetsuOutputFormMeisaiDataRow(kingakuColumnName) = DBNull.Value
                                rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                            End If
                        Next

                        '符号を付加
                        If select_kou(outputRow).SeifuKbn.Equals("M") Then
                            rengetsuOutputFormMeisaiDataRow.YosanKingaku = rengetsuOutputFormMeisaiDataRow.YosanKingaku * -1
                            rengetsuOutputFormMeisaiDataRow.RuikeiKingaku = rengetsuOutputFormMeisaiDataRow.RuikeiKingaku * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku1 = rengetsuOutputFormMeisaiDataRow.Kingaku1 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku2 = rengetsuOutputFormMeisaiDataRow.Kingaku2 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku3 = rengetsuOutputFormMeisaiDataRow.Kingaku3 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku4 = rengetsuOutputFormMeisaiDataRow.Kingaku4 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku5 = rengetsuOutputFormMeisaiDataRow.Kingaku5 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku6 = rengetsuOutputFormMeisaiDataRow.Kingaku6 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku7 = rengetsuOutputFormMeisaiDataRow.Kingaku7 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku8 = rengetsuOutputFormMeisaiDataRow.Kingaku8 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku9 = rengetsuOutputFormMeisaiDataRow.Kingaku9 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku10 = rengetsuOutputFormMeisaiDataRow.Kingaku10 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku11 = rengetsuOutputFormMeisaiDataRow.Kingaku11 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku12 = rengetsuOutputFormMeisaiDataRow.Kingaku12 * -1
                        End If

                        'ＨｙＯｔ 評価ワークテーブル（データを出力用と計算用へ二度に分ける）出力用をコピー
                        rengetsuOutputFormMeisaiDataHyOtRow = rengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisai.NewC_ZaiBumonRengetsuOutputFormMeisaiRow
                        ' The copy is taken after the sign is applied but before the division
                        ' by 1000. The row later handed to GetHyokaEdaBan therefore holds
                        ' signed full amounts, while the output row ends up in thousands.
                        ' Moving this below the unit conversion would pass scaled values on.
                        ' The copy comes from NewRow and is not added to the table here.
                        rengetsuOutputFormMeisaiDataHyOtRow.ItemArray = rengetsuOutputFormMeisaiDataRow.ItemArray

                        '単位変換
                        rengetsuOutputFormMeisaiDataRow.YosanKingaku = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.YosanKingaku / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.RuikeiKingaku = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.RuikeiKingaku / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku1 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku1 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku2 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku2 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku3 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku3 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku4 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku4 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku5 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku5 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku6 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku6 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku7 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku7 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku8 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku8 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku9 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku9 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku10 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku10 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku11 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku11 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku12 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku12 / 1000, 0)
                    End If
                End If
            ElseIf hyojiKingaku = 2 Then
                '金額非表示対応 2018/03/01 ADD START
                Dim tasuchekYR As Boolean

                ' In budget-only mode, only the budget table is read. Here zandakaDataFlag
                ' means budget rows were found; the actual-amount table is not consulted.
                If select_kou.Length = 1 Then
                    ' Budget-only mode uses the same single-ID filter shape as the other mode, but
                    ' only against the budget table.
                    If select_kou(0).GyoKbn.Equals("0") Then
                        gyoKbn = 0
                    ElseIf select_kou(0).GyoKbn.Equals("2") Then
                        gyoKbn = 1
                    End If

                    yosanData = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = {2}", select_kou(0).InyoKamokuNaibuID _
                                                                                                       , bumonNaibuID, gyoKbn)), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())
                    If Not yosanData Is Nothing Then
                        If yosanData.Length <> 0 Then
                            zandakaDataFlag = True
                            ' tasuchekYR has no initializer, so VB carries its value over from the
                            ' previous pass. This branch and the multi-ID branch both set it
                            ' whenever rows are found.
                            tasuchekYR = False
                        End If
                    End If
                ElseIf select_kou.Length > 1 Then
                    Dim builder As New System.Text.StringBuilder()
                    builder.Append("(")
                    For j As Integer = 0 To select_kou.Length - 1
                        builder.AppendFormat("GokeiNaibuID = {0}", select_kou(j).InyoKamokuNaibuID)
                        If j = select_kou.Length - 1 Then
                            builder.Append(") ")
                        Else
                            builder.Append(" OR ")
                        End If
                    Next
                    builder.AppendFormat(" AND BumonNaibuID = {0}", bumonNaibuID)
                    If select_kou(0).GyoKbn.Equals("0") Then
                        builder.Append(" AND KamokuKbn = 0")
                    ElseIf select_kou(0).GyoKbn.Equals("2") Then
                        builder.Append(" AND KamokuKbn = 1")
                    End If
                    yosanData = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(builder.ToString()), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

                    If yosanData.Length <> 0 Then
                        ' In this mode GetYosanData receives hyojiKingaku 2, and its result
                        ' replaces yosanData before the flag is set.
                        yosanData = Me.GetYosanData(tsukisu, hyojiKingaku, select_kou, yosanData)
                    End If

                    If Not yosanData Is Nothing Then
                        If yosanData.Length <> 0 Then
                            zandakaDataFlag = True
                            If yosanData.Length > 1 Then
                                tasuchekYR = True
                            Else
                                tasuchekYR = False
                            End If
                        End If
                    End If
                Else
                    zandakaDataFlag = False
                End If
                ' The rows found go through GokeiKamokuYosanData, and outputRow is taken from
                ' the budget match alone.
                If zandakaDataFlag Then
                    ' GokeiKamokuYosanData runs only when some budget rows were found. The parent
                    ' row is then built only if rows remain after it.
                    yosanData = Me.GokeiKamokuYosanData(tsukisu, select_kou, yosanData)
                    If yosanData IsNot Nothing AndAlso yosanData.Length <> 0 Then
                        outputRow = 0
                        '明細行出力フラグ設定
                        addFlag = True

                        '出力用行作成
                        rengetsuOutputFormMeisaiDataRow = rengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisai.NewC_ZaiBumonRengetsuOutputFormMeisaiRow()
                        '科目内部ＩＤの比較を行う
                        For j As Integer = 0 To select_kou.Length - 1
                            '科目内部ＩＤが同一の場合
                            If yosanData(0).GokeiNaibuID = select_kou(j).InyoKamokuNaibuID Then
                                outputRow = j
                                Exit For
                            End If
                        Next

                        rengetsuOutputFormMeisaiDataRow.BumonCode = bumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).BumonCode
                        rengetsuOutputFormMeisaiDataRow.Tsukisu = bumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).Tsukisu
                        rengetsuOutputFormMeisaiDataRow.TitleKbn = bumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0).TitleKbn
                        rengetsuOutputFormMeisaiDataRow.GyoRenban = select_kou(outputRow).GyoRenban
                        rengetsuOutputFormMeisaiDataRow.Edaban = 0

                        If select_kou(outputRow).GyoKbn.Equals("0") Then
                            ' tasuchekYR plays the role that tasuchek plays in the other mode:
                            ' only when several budget rows survived can CodeOutputKbn "0" mask
                            ' the code as "****".
                            If tasuchekYR Then

                                rengetsuOutputFormMeisaiDataRow.KamokuName = RemoveAllSpace(select_kou(outputRow).KamokuHyojiName)

                                If select_kou(outputRow).CodeOutputKbn.Equals("0") Then
                                    rengetsuOutputFormMeisaiDataRow.KamokuCode = "****"
                                Else
                                    rengetsuOutputFormMeisaiDataRow.KamokuCode = select_kou(outputRow).KamokuCode.ToString()
                                End If
                            Else
                                '帳票上表示区分
                                ' 表示区分
                                rengetsuOutputFormMeisaiDataRow.KamokuName = RemoveAllSpace(select_kou(outputRow).KamokuHyojiName)
                                rengetsuOutputFormMeisaiDataRow.KamokuCode = select_kou(outputRow).KamokuCode.ToString()

                            End If
                        ElseIf select_kou(outputRow).GyoKbn.Equals("2") Then
                            rengetsuOutputFormMeisaiDataRow.KamokuName = RemoveAllSpace(select_kou(outputRow).GokeiHyojiName)
                            rengetsuOutputFormMeisaiDataRow.SetKamokuCodeNull()
                        End If
                        '期内取得処理の場合のみ設定値を非表示（全て０）
                        If rengetsuOutputFormMeisaiDataRow.TitleKbn = 1 AndAlso rengetsuOutputFormMeisaiDataRow.GyoRenban = 48 Then
                            ' The exceptions for GyoRenban 48 and 53 match the hyojiKingaku 1
                            ' path. Here the annual budget is otherwise always filled from the
                            ' first budget row.
                            rengetsuOutputFormMeisaiDataRow.SetYosanKingakuNull()
                        ElseIf rengetsuOutputFormMeisaiDataRow.TitleKbn = 2 AndAlso rengetsuOutputFormMeisaiDataRow.GyoRenban = 53 Then
                            rengetsuOutputFormMeisaiDataRow.SetYosanKingakuNull()
                        Else
                            ' 年度予算額設定
                            rengetsuOutputFormMeisaiDataRow.YosanKingaku = yosanData(0).NenYosanGaku
                        End If


                        '納期内取得処理の場合のみ設定値を非表示(全て0）
                        If rengetsuOutputFormMeisaiDataRow.TitleKbn = 1 AndAlso rengetsuOutputFormMeisaiDataRow.GyoRenban = 48 Then
                            ' Budget-only mode takes its year-to-date figure from budgets, not
                            ' from actual balances. The lines for GyoRenban 48 and 53 stay empty.
                            rengetsuOutputFormMeisaiDataRow.SetRuikeiKingakuNull()
                        ElseIf rengetsuOutputFormMeisaiDataRow.TitleKbn = 2 AndAlso rengetsuOutputFormMeisaiDataRow.GyoRenban = 53 Then
                            rengetsuOutputFormMeisaiDataRow.SetRuikeiKingakuNull()
                        ElseIf tsukisu <> ChohyoNumber Then
                            ' For a partial year the year-to-date figure is the sum of budget
                            ' months 1 to tsukisu. For example, tsukisu 3 with budgets of 100, 200
                            ' and 300 gives 600.
                            Dim ruikeiKingaku As Decimal = 0
                            For j As Integer = 1 To tsukisu
                                ruikeiKingaku += Me.GetYosanKingaku(j, "YosanGaku", "", yosanData(0))
                            Next

                            rengetsuOutputFormMeisaiDataRow.RuikeiKingaku = ruikeiKingaku
                        ElseIf tsukisu = ChohyoNumber Then
                            ' When tsukisu equals ChohyoNumber, the annual NenYosanGaku is used
                            ' instead of adding up the twelve monthly columns.
                            rengetsuOutputFormMeisaiDataRow.RuikeiKingaku = yosanData(0).NenYosanGaku
                        End If
                        ' Budget-only mode has no ratio and no flags.
                        rengetsuOutputFormMeisaiDataRow.SetRuikeiChkNull()
                        ' Wariai is set to null here, while the other mode writes 0 when there are
                        ' no budget rows. The two modes therefore differ for this column.
                        rengetsuOutputFormMeisaiDataRow.SetWariaiNull()
                        rengetsuOutputFormMeisaiDataRow.SetWariaiChkNull()

                        ' 金額１～１２
                        '１月ー１２月の列数分ループ
                        For month As Integer = 1 To 12
                            Dim kingakuColumnName As String = String.Format("Kingaku{0}", month)
                            Dim chkColumnName As String = String.Format("Chk{0}", month)
                            Dim kingakuval As Decimal = 0

                            '月が指定月数以下の場合に正常の処理を行う
                            Dim yearMonthData = bumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputFormHeader(0)(String.Format("Nen{0}", month))
                            If yearMonthData IsNot DBNull.Value Then
                                '納期内取得処理の場合は1月～12月が空白
                                If rengetsuOutputFormMeisaiDataRow.TitleKbn = 1 AndAlso rengetsuOutputFormMeisaiDataRow.GyoRenban = 48 Then
                                    rengetsuOutputFormMeisaiDataRow(kingakuColumnName) = DBNull.Value
                                ElseIf rengetsuOutputFormMeisaiDataRow.TitleKbn = 2 AndAlso rengetsuOutputFormMeisaiDataRow.GyoRenban = 53 Then
                                    rengetsuOutputFormMeisaiDataRow(kingakuColumnName) = DBNull.Value
                                Else
                                    If month <> 12 Then
                                        ' shutsuKingaku 1 shows each month's own budget, and
                                        ' shutsuKingaku 2 shows the running total, so March
                                        ' holds months 1–3. In December, shutsuKingaku 1 reads
                                        ' YosanGaku12 directly.
                                        If shutsuKingaku = 1 Then
                                            ' shutsuKingaku 1 shows the month's own budget. A
                                            ' shutsuKingaku other than 1 or 2 leaves kingakuval at
                                            ' 0, and that 0 is written to the cell.
                                            kingakuval = Me.GetYosanKingaku(month, "YosanGaku", "", yosanData(0))
                                        ElseIf shutsuKingaku = 2 Then

                                            ' The running total starts at 0 for each month because
                                            ' kingakuval is initialized inside the month loop. For
                                            ' example, with budgets of 100, 200 and 300, March
                                            ' shows 600.
                                            For j As Integer = 1 To month
                                                kingakuval += Me.GetYosanKingaku(j, "YosanGaku", "", yosanData(0))
                                            Next
                                        End If
                                    ElseIf month = 12 Then
                                        If shutsuKingaku = 1 Then

                                            kingakuval = yosanData(0).YosanGaku12
                                        ElseIf shutsuKingaku = 2 Then

                                            ' December's running total adds all 12 months, so with
                                            ' shutsuKingaku 2 it equals the sum of the monthly
                                            ' budgets.
                                            For j As Integer = 1 To 12
                                                kingakuval += Me.GetYosanKingaku(j, "YosanGaku", "", yosanData(0))
                                            Next
                                        End If
                                    End If

                                    ' Budget amounts are written even when they are 0. No zero
                                    ' test follows in this mode.
                                    rengetsuOutputFormMeisaiDataRow(kingakuColumnName) = kingakuval

                                End If

                                ' Flags are cleared for every shown month, because this mode has
                                ' no comparison to make.
                                rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                            Else
                                '年月が存在しない場合は空白
                                rengetsuOutputFormMeisaiDataRow(kingakuColumnName) = DBNull.Value
                                rengetsuOutputFormMeisaiDataRow(chkColumnName) = DBNull.Value
                            End If
                        Next
                        '符号を付加
                        If select_kou(outputRow).SeifuKbn.Equals("M") Then

                            ' The signs are flipped in the same way as in the other mode, and
                            ' before the unscaled copy is taken.
                            rengetsuOutputFormMeisaiDataRow.YosanKingaku = rengetsuOutputFormMeisaiDataRow.YosanKingaku * -1
                            rengetsuOutputFormMeisaiDataRow.RuikeiKingaku = rengetsuOutputFormMeisaiDataRow.RuikeiKingaku * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku1 = rengetsuOutputFormMeisaiDataRow.Kingaku1 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku2 = rengetsuOutputFormMeisaiDataRow.Kingaku2 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku3 = rengetsuOutputFormMeisaiDataRow.Kingaku3 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku4 = rengetsuOutputFormMeisaiDataRow.Kingaku4 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku5 = rengetsuOutputFormMeisaiDataRow.Kingaku5 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku6 = rengetsuOutputFormMeisaiDataRow.Kingaku6 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku7 = rengetsuOutputFormMeisaiDataRow.Kingaku7 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku8 = rengetsuOutputFormMeisaiDataRow.Kingaku8 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku9 = rengetsuOutputFormMeisaiDataRow.Kingaku9 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku10 = rengetsuOutputFormMeisaiDataRow.Kingaku10 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku11 = rengetsuOutputFormMeisaiDataRow.Kingaku11 * -1
                            rengetsuOutputFormMeisaiDataRow.Kingaku12 = rengetsuOutputFormMeisaiDataRow.Kingaku12 * -1
                        End If

                        'ＨｙＯｔ 評価ワークテーブル（データを出力用と計算用へ二度に分ける）出力用をコピー
                        rengetsuOutputFormMeisaiDataHyOtRow = rengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisai.NewC_ZaiBumonRengetsuOutputFormMeisaiRow
                        ' The same copy is made for budget-only mode: signed, but not yet
                        ' divided by 1000.
                        rengetsuOutputFormMeisaiDataHyOtRow.ItemArray = rengetsuOutputFormMeisaiDataRow.ItemArray

                        '単位変換
                        rengetsuOutputFormMeisaiDataRow.YosanKingaku = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.YosanKingaku / 1000, 0)

                        ' The division by 1000 matches the other mode, so both modes print the
                        ' same units.
                        rengetsuOutputFormMeisaiDataRow.RuikeiKingaku = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.RuikeiKingaku / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku1 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku1 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku2 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku2 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku3 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku3 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku4 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku4 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku5 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku5 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku6 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku6 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku7 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku7 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku8 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku8 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku9 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku9 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku10 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku10 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku11 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku11 / 1000, 0)
                        rengetsuOutputFormMeisaiDataRow.Kingaku12 = Math.RoundDown(rengetsuOutputFormMeisaiDataRow.Kingaku12 / 1000, 0)
                    End If
                End If
                '金額非表示対応 2018/03/01 ADD END

            End If

            ' Only hyojiKingaku 1 or 2 ever adds a row. Any other value returns a table with
            ' no detail rows.
            If hyojiKingaku = 1 Then
                ' The row only becomes part of the result here. A row built but not added, for
                ' example under an unknown hyojiKingaku, is dropped at the next group.
                If Not rengetsuOutputFormMeisaiDataRow Is Nothing Then
                    If addFlag = True Then
                        '明細に行を追加
                        rengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisai. _
                            AddC_ZaiBumonRengetsuOutputFormMeisaiRow(rengetsuOutputFormMeisaiDataRow)
                    End If
                End If
            ElseIf hyojiKingaku = 2 Then
                '金額非表示対応 2018/03/01 ADD START
                If Not rengetsuOutputFormMeisaiDataRow Is Nothing Then
                    If addFlag = True Then
                        '明細に行を追加
                        rengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisai. _
                            AddC_ZaiBumonRengetsuOutputFormMeisaiRow(rengetsuOutputFormMeisaiDataRow)
                    End If
                End If
                '金額非表示対応 2018/03/01 ADD END
            End If

            ' The parent line is already in the table when GetEdaBan or GetHyokaEdaBan runs.
            ' Only the first layout row of the group is matched against addFlagData. A match
            ' at index 4 or 9 goes to GetHyokaEdaBan with the unscaled copy, and a match at
            ' any other index goes to GetEdaBan.
            If Not rengetsuOutputFormMeisaiDataRow Is Nothing Then
                If addFlag Then
                    ' The loop has no Exit For. If two slots hold the same ID, a matching line
                    ' triggers branch generation once for each matching slot.
                    For j As Integer = 0 To addFlagData.Length - 1

                        If Not IsNothing(addFlagData(j)) Then
                            If select_kou(0).InyoKamokuNaibuID = addFlagData(j) Then

                                Select Case j
                                    Case 4, 9

                                        ' GetHyokaEdaBan receives the result set, the unscaled
                                        ' signed copy, the header, the mode switches, outputRow,
                                        ' the layout rows and the current actual and budget
                                        ' arrays, so it works from the same data as the parent
                                        ' row.
                                        Me.GetHyokaEdaBan(tsukisu, rengetsuOutputFormMeisaiData, rengetsuOutputFormMeisaiDataHyOtRow, _
                                                          bumonRengetsuOutputHeaderData, haifuGakuSettei, hyojiKingaku, _
                                                           kessanShiwake, shutsuKingaku, outputRow, select_kou, zandakaData, yosanData)
                                    Case Else
                                        ' GetEdaBan gets the same inputs except the unscaled copy.
                                        ' It also receives the header later in its argument list
                                        ' than GetHyokaEdaBan does, so the two calls are not
                                        ' interchangeable.
                                        Me.GetEdaBan(tsukisu, rengetsuOutputFormMeisaiData, haifuGakuSettei, hyojiKingaku, _
                                                     kessanShiwake, shutsuKingaku, bumonRengetsuOutputHeaderData, outputRow, select_kou, zandakaData, yosanData)
                                End Select
                            End If
                        End If
                    Next
                End If
            End If

            ' Moves past the rest of this GyoRenban group, so the loop's own step lands on the
            ' first row of the next group. This depends on the sort putting GyoRenban first,
            ' which keeps the rows of one report line together. For example, a group of 3 rows
            ' found at i = 5 sets i to 7, and the next pass starts at 8.
            i += select_kou.Length - 1
        Next

        ' Parent rows are added in GyoRenban order, each one before its branch rows are
        ' produced.
        Return rengetsuOutputFormMeisaiData

    End Function
#End Region


#End Region


End Class
