' Handles two tasks on the transfer-slip input form: deleting the selected line from FurikaeData
' and filling the Kari side of a transfer row from a single-entry row. DeleteFurikaeDenpyo copies
' the line before changing anything. It then either flags the line as deleted or physically
' removes it, shifting the following lines up. Finally it passes the copy to CalcRuikeiKingaku so
' running totals are recalculated from pre-delete values. Both methods read state held elsewhere
' on the form, such as InputType, CurrentDenpyoIndex, BasicInfoData, SeikyuKbnData and
' KazeiKbnKamotsuList. SetKariFurikae copies Kari-side fields and then adjusts the amount and tax
' from the seikyu control kinds and input kinds.
Option Explicit On
Option Strict On

Imports Jalnorex.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.Common.Winform
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.Sw
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.Sw.Enum
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.Business.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.Common.Enums
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.Control
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.Services
Imports Jalnorex.Ixvorio.Zai.Sw.Data.Dataset.Enums
Imports GrapeCity.Win.MultiRow
Imports ZaiFw = Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

    ''' <summary>
    '''     伝票を削除する。現在の選択位置と同じ明細IDで比較する。
    ''' </summary>
    Private Sub DeleteFurikaeDenpyo()
        ' MeisaiID is one-based while CurrentDenpyoIndex is zero-based, so index 0 looks up
        ' MeisaiID 1. If no row matches, the method returns without changing data and without
        ' recalculating totals.
        Dim zaiFurikaeRow = FurikaeData.C_ZaiFurikaeInfo.FindByMeisaiID(CurrentDenpyoIndex + 1)
        If zaiFurikaeRow Is Nothing Then Exit Sub

        '■ 累計金額ロジックのために、伝票を削除する前の金額を保持しておく
        Dim prevFurikaeRow = New CZaiFurikaeInfoData().C_ZaiFurikaeInfo.NewC_ZaiFurikaeInfoRow()
        ' NewRow on a fresh CZaiFurikaeInfoData gives a detached row with the same columns, so
        ' this copy never joins FurikaeData. It keeps the old values even after the live row is
        ' removed, shifted or nulled below.
        prevFurikaeRow.ItemArray = zaiFurikaeRow.ItemArray

        ' The delete flags are set only on the copy, which CalcRuikeiKingaku receives. For
        ' FukugoKari only the Kari side is marked deleted and the Kashi UI ID is cleared.
        ' FukugoKashi is the mirror case. Any other input type marks both sides.
        If InputType = TorihikiType.FukugoKari Then
            prevFurikaeRow.KariDeleteKbn = True
            prevFurikaeRow.SetKashiTanitsuUIKanriIDNull()
        ElseIf InputType = TorihikiType.FukugoKashi Then
            prevFurikaeRow.KashiDeleteKbn = True
            prevFurikaeRow.SetKariTanitsuUIKanriIDNull()
        Else
            prevFurikaeRow.KariDeleteKbn = True
            prevFurikaeRow.KashiDeleteKbn = True
        End If


        '伝票削除表示区分部分をFL
        If BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then
            ' When deleted slips are shown, the row stays in place with its MeisaiID unchanged and
            ' only flags change. FukugoKari sets only KariDeleteKbn, FukugoKashi only
            ' KashiDeleteKbn, and any other type sets both.
            If InputType <> TorihikiType.FukugoKashi Then
                zaiFurikaeRow.KariDeleteKbn = True
            End If
            If InputType <> TorihikiType.FukugoKari Then
                zaiFurikaeRow.KashiDeleteKbn = True
            End If
        Else
            ' Otherwise the line is physically removed. Which path runs depends on whether
            ' anything would remain on the row after the input side is deleted.
            Dim zaiFurikaeRows() As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow
            ' This takes the simple path when the row is Tanitsu, or when the side opposite the
            ' current compound input side is already empty, so deleting the input side leaves
            ' nothing to keep.
            If zaiFurikaeRow.TanitsuFukugoKbn = Fw.ZaiFwEnum.TanitsuFukugo.Tanitsu OrElse
               (InputType = TorihikiType.FukugoKari AndAlso
                zaiFurikaeRow.IsKashiTanitsuUIKanriIDNull) OrElse
               (InputType = TorihikiType.FukugoKashi AndAlso
                zaiFurikaeRow.IsKariTanitsuUIKanriIDNull) Then
                ' This collects the rows numbered after the deleted one, before removal, so they
                ' can be renumbered once it is gone.
                zaiFurikaeRows =
                        CType(FurikaeData.C_ZaiFurikaeInfo.Select(
                            String.Format("{0} < MeisaiID", zaiFurikaeRow.MeisaiID, "MeisaiID ASC")), CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow())
                FurikaeData.C_ZaiFurikaeInfo.RemoveC_ZaiFurikaeInfoRow(zaiFurikaeRow)
                ' Closes the gap in MeisaiID. For example, deleting MeisaiID 3 of 5 turns rows 4
                ' and 5 into 3 and 4, so CurrentDenpyoIndex + 1 still maps to a row.
                For Each fRow In zaiFurikaeRows
                    fRow.MeisaiID -= 1
                Next
            Else
                ' The filter uses <= so the deleted row itself is included, and the loop starts at
                ' the deleted line. That line is then overwritten by the shift instead of being
                ' dropped.
                zaiFurikaeRows =
                    CType(FurikaeData.C_ZaiFurikaeInfo.Select(String.Format("{0} <= MeisaiID", zaiFurikaeRow.MeisaiID,
                                                          "MeisaiID ASC")), CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow())
                ' lastIndex is tmpRow's position in zaiFurikaeRows and is used to find the next
                ' element. hasRemoveRow becomes True once the last row of the run is removed, and
                ' from then on later rows are renumbered.
                Dim lastIndex As Integer = 0
                Dim hasRemoveRow = False
                For Each tmpRow In zaiFurikaeRows
                    Dim nextRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow = Nothing
                    ' The element at lastIndex + 1 is treated as the line directly below
                    ' tmpRow. nextRow stays Nothing on the last element or when the next line
                    ' is not TanitsuOmote, and that marks tmpRow as the end of the shifted
                    ' run.
                    If lastIndex + 1 < zaiFurikaeRows.Length Then
                        If zaiFurikaeRows(lastIndex + 1).TanitsuFukugoKbn =
                           Fw.ZaiFwEnum.TanitsuFukugo.TanitsuOmote Then
                            nextRow = zaiFurikaeRows(lastIndex + 1)
                        End If
                    End If
                    ' Only TanitsuOmote rows take part in the shift. Each one takes the input
                    ' side's fields from the row below, so the deleted side's content moves up one
                    ' line while the other side of each row stays where it is.
                    If tmpRow.TanitsuFukugoKbn = Fw.ZaiFwEnum.TanitsuFukugo.TanitsuOmote Then
                        If nextRow IsNot Nothing Then
                            ' For FukugoKari the Kari-side fields are copied. The Else copies the
                            ' Kashi-side fields for every other input type.
                            If InputType = TorihikiType.FukugoKari Then
                                tmpRow.NKariTanitsuUIKanriID = nextRow.NKariTanitsuUIKanriID
                                tmpRow.NKariDeleteKbn = nextRow.NKariDeleteKbn
                                tmpRow.NKariInputSortNumber = nextRow.NKariInputSortNumber
                                tmpRow.NKariKamokuNaibuID = nextRow.NKariKamokuNaibuID
                                tmpRow.NKariHojoNaibuID = nextRow.NKariHojoNaibuID
                                tmpRow.NKariBumonNaibuID = nextRow.NKariBumonNaibuID
                                tmpRow.NKariKamokuCode = nextRow.NKariKamokuCode
                                tmpRow.NKariHojoCode = nextRow.NKariHojoCode
                                tmpRow.NKariBumonCode = nextRow.NKariBumonCode
                                tmpRow.NKariInputKbn = nextRow.NKariInputKbn
                                tmpRow.NKariZeiritsuKbn = nextRow.NKariZeiritsuKbn
                                tmpRow.NKariKazeiKbn = nextRow.NKariKazeiKbn
                                tmpRow.NKariSeikyuKbn = nextRow.NKariSeikyuKbn
                                tmpRow.NKariKamokuName = nextRow.NKariKamokuName
                                tmpRow.NKariHojoName = nextRow.NKariHojoName
                                tmpRow.NKariInputKbnName = nextRow.NKariInputKbnName
                                tmpRow.NKariZeiritsuKbnName = nextRow.NKariZeiritsuKbnName
                                tmpRow.NKariKazeiKbnName = nextRow.NKariKazeiKbnName
                                tmpRow.NKariSeikyuKbnCode = nextRow.NKariSeikyuKbnCode
                                tmpRow.NKariSeikyuKbnName = nextRow.NKariSeikyuKbnName
                                tmpRow.NKariShohizeiTorihikiKbn = nextRow.NKariShohizeiTorihikiKbn
                                tmpRow.NKariShohizeiKingaku = nextRow.NKariShohizeiKingaku
                                tmpRow.NKariKingaku = nextRow.NKariKingaku
                                tmpRow.NKariTekiyo = nextRow.NKariTekiyo
                                tmpRow.NKariKakuninMarkName = nextRow.NKariKakuninMarkName
                                tmpRow.NKariFusenColorKbn = nextRow.NKariFusenColorKbn
                                tmpRow.NKariTokureiName = nextRow.NKariTokureiName
                                tmpRow.NKariIsZeigakuOverWrite = nextRow.NKariIsZeigakuOverWrite
                                tmpRow.NKariIsZeigakuDenpyoOmit = nextRow.NKariIsZeigakuDenpyoOmit
                            Else
                                tmpRow.NKashiTanitsuUIKanriID = nextRow.NKashiTanitsuUIKanriID
                                tmpRow.NKashiDeleteKbn = nextRow.NKashiDeleteKbn
                                tmpRow.NKashiInputSortNumber = nextRow.NKashiInputSortNumber
                                tmpRow.NKashiKamokuNaibuID = nextRow.NKashiKamokuNaibuID
                                tmpRow.NKashiHojoNaibuID = nextRow.NKashiHojoNaibuID
                                tmpRow.NKashiBumonNaibuID = nextRow.NKashiBumonNaibuID
                                tmpRow.NKashiKamokuCode = nextRow.NKashiKamokuCode
                                tmpRow.NKashiHojoCode = nextRow.NKashiHojoCode
                                tmpRow.NKashiBumonCode = nextRow.NKashiBumonCode
                                tmpRow.NKashiInputKbn = nextRow.NKashiInputKbn
                                tmpRow.NKashiZeiritsuKbn = nextRow.NKashiZeiritsuKbn
                                tmpRow.NKashiKazeiKbn = nextRow.NKashiKazeiKbn
                                tmpRow.NKashiSeikyuKbn = nextRow.NKashiSeikyuKbn
                                tmpRow.NKashiKamokuName = nextRow.NKashiKamokuName
                                tmpRow.NKashiHojoName = nextRow.NKashiHojoName
                                tmpRow.NKashiInputKbnName = nextRow.NKashiInputKbnName
                                tmpRow.NKashiZeiritsuKbnName = nextRow.NKashiZeiritsuKbnName
                                tmpRow.NKashiKazeiKbnName = nextRow.NKashiKazeiKbnName
                                tmpRow.NKashiSeikyuKbnCode = nextRow.NKashiSeikyuKbnCode
                                tmpRow.NKashiSeikyuKbnName = nextRow.NKashiSeikyuKbnName
                                tmpRow.NKashiShohizeiTorihikiKbn = nextRow.NKashiShohizeiTorihikiKbn
                                tmpRow.NKashiShohizeiKingaku = nextRow.NKashiShohizeiKingaku
                                tmpRow.NKashiKingaku = nextRow.NKashiKingaku
                                tmpRow.NKashiTekiyo = nextRow.NKashiTekiyo
                                tmpRow.NKashiKakuninMarkName = nextRow.NKashiKakuninMarkName
                                tmpRow.NKashiFusenColorKbn = nextRow.NKashiFusenColorKbn
                                tmpRow.NKashiTokureiName = nextRow.NKashiTokureiName
                                tmpRow.NKashiIsZeigakuOverWrite = nextRow.NKashiIsZeigakuOverWrite
                                tmpRow.NKashiIsZeigakuDenpyoOmit = nextRow.NKashiIsZeigakuDenpyoOmit
                            End If
                        Else
                            ' tmpRow is the last TanitsuOmote row of the run, and its input side
                            ' now duplicates the row above. If its opposite side is empty, the
                            ' whole row is removed. Otherwise only the input side is cleared.
                            If (InputType = TorihikiType.FukugoKari AndAlso
                                tmpRow.IsKashiTanitsuUIKanriIDNull) OrElse
                               (InputType = TorihikiType.FukugoKashi AndAlso
                                tmpRow.IsKariTanitsuUIKanriIDNull) Then
                                FurikaeData.C_ZaiFurikaeInfo.RemoveC_ZaiFurikaeInfoRow(tmpRow)
                                hasRemoveRow = True
                            ElseIf InputType = TorihikiType.FukugoKari Then
                                ' Nulls every Kari-side field, leaving the Kashi side of the row
                                ' intact.
                                tmpRow.SetKariTanitsuUIKanriIDNull()
                                tmpRow.SetKariDeleteKbnNull()
                                tmpRow.SetKariInputSortNumberNull()
                                tmpRow.SetKariKamokuNaibuIDNull()
                                tmpRow.SetKariHojoNaibuIDNull()
                                tmpRow.SetKariBumonNaibuIDNull()
                                tmpRow.SetKariKamokuCodeNull()
                                tmpRow.SetKariHojoCodeNull()
                                tmpRow.SetKariBumonCodeNull()
                                tmpRow.SetKariInputKbnNull()
                                tmpRow.SetKariZeiritsuKbnNull()
                                tmpRow.SetKariKazeiKbnNull()
                                tmpRow.SetKariSeikyuKbnNull()
                                tmpRow.SetKariKamokuNameNull()
                                tmpRow.SetKariHojoNameNull()
                                tmpRow.SetKariInputKbnNameNull()
                                tmpRow.SetKariZeiritsuKbnNameNull()
                                tmpRow.SetKariKazeiKbnNameNull()
                                tmpRow.SetKariSeikyuKbnCodeNull()
                                tmpRow.SetKariSeikyuKbnNameNull()
                                tmpRow.SetKariShohizeiTorihikiKbnNull()
                                tmpRow.SetKariShohizeiKingakuNull()
                                tmpRow.SetKariKingakuNull()
                                tmpRow.SetKariTekiyoNull()
                                tmpRow.SetKariKakuninMarkNameNull()
                                tmpRow.SetKariFusenColorKbnNull()
                                tmpRow.SetKariTokureiNameNull()
                                tmpRow.SetKariIsZeigakuOverWriteNull()
                                tmpRow.SetKariIsZeigakuDenpyoOmitNull()
                            ElseIf InputType = TorihikiType.FukugoKashi Then
                                ' Mirror of the Kari case: nulls every Kashi-side field and keeps
                                ' the Kari side.
                                tmpRow.SetKashiTanitsuUIKanriIDNull()
                                tmpRow.SetKashiDeleteKbnNull()
                                tmpRow.SetKashiInputSortNumberNull()
                                tmpRow.SetKashiKamokuNaibuIDNull()
                                tmpRow.SetKashiHojoNaibuIDNull()
                                tmpRow.SetKashiBumonNaibuIDNull()
                                tmpRow.SetKashiKamokuCodeNull()
                                tmpRow.SetKashiHojoCodeNull()
                                tmpRow.SetKashiBumonCodeNull()
                                tmpRow.SetKashiInputKbnNull()
                                tmpRow.SetKashiZeiritsuKbnNull()
                                tmpRow.SetKashiKazeiKbnNull()
                                tmpRow.SetKashiSeikyuKbnNull()
                                tmpRow.SetKashiKamokuNameNull()
                                tmpRow.SetKashiHojoNameNull()
                                tmpRow.SetKashiInputKbnNameNull()
                                tmpRow.SetKashiZeiritsuKbnNameNull()
                                tmpRow.SetKashiKazeiKbnNameNull()
                                tmpRow.SetKashiSeikyuKbnCodeNull()
                                tmpRow.SetKashiSeikyuKbnNameNull()
                                tmpRow.SetKashiShohizeiTorihikiKbnNull()
                                tmpRow.SetKashiShohizeiKingakuNull()
                                tmpRow.SetKashiKingakuNull()
                                tmpRow.SetKashiTekiyoNull()
                                tmpRow.SetKashiKakuninMarkNameNull()
                                tmpRow.SetKashiFusenColorKbnNull()
                                tmpRow.SetKashiTokureiNameNull()
                                tmpRow.SetKashiIsZeigakuOverWriteNull()
                                tmpRow.SetKashiIsZeigakuDenpyoOmitNull()
                            End If
                        End If
                    ElseIf hasRemoveRow Then
                        ' After the run's last row is removed, following rows that are not
                        ' TanitsuOmote move down one number. Example: with FukugoKari and
                        ' TanitsuOmote rows 3 to 5 followed by row 6, deleting 3 shifts rows 4 and
                        ' 5 up. If row 5's Kashi UI ID is null, row 5 is removed and row 6 becomes
                        ' 5.
                        tmpRow.MeisaiID -= 1
                    End If
                    ' Advances the position in step with For Each, so lastIndex + 1 keeps pointing
                    ' at the element after tmpRow.
                    lastIndex += 1
                Next
            End If
            zaiFurikaeRows = Nothing
        End If

        ' Runs on every path that found a row, whether flagged or removed. It uses the detached
        ' copy because the live row may already be gone or hold shifted values.
        CalcRuikeiKingaku(prevFurikaeRow, Nothing, Nothing)
    End Sub

    ''' <summary>
    '''     仮受け情報を設定する。
    ''' </summary>
    ''' <param name="furikaeRow">振替情報</param>
    ''' <param name="tannitsuRow">単一情報</param>
    Private Sub SetKariFurikae(ByVal furikaeRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow,
                               tannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow,
                               ByVal isMenzei As Boolean)
        ' Copies the single-entry row's values onto the Kari side. Row-level values such as
        ' DeleteKbn, InputSortNumber and Kingaku fill the Kari-specific columns.
        furikaeRow.NKariTanitsuUIKanriID = tannitsuRow.NTanitsuUIKanriID
        furikaeRow.NKariDeleteKbn = tannitsuRow.NDeleteKbn
        furikaeRow.NKariInputSortNumber = tannitsuRow.NInputSortNumber
        furikaeRow.NKariKamokuNaibuID = tannitsuRow.NKariKamokuNaibuID
        furikaeRow.NKariHojoNaibuID = tannitsuRow.NKariHojoNaibuID
        furikaeRow.NKariBumonNaibuID = tannitsuRow.NKariBumonNaibuID
        furikaeRow.NKariKamokuCode = tannitsuRow.NKariKamokuCode
        furikaeRow.NKariHojoCode = tannitsuRow.NKariHojoCode
        furikaeRow.NKariBumonCode = tannitsuRow.NKariBumonCode
        furikaeRow.NKariInputKbn = tannitsuRow.NKariInputKbn
        furikaeRow.NKariZeiritsuKbn = tannitsuRow.NKariZeiritsuKbn
        furikaeRow.NKariKazeiKbn = tannitsuRow.NKariKazeiKbn
        furikaeRow.NKariSeikyuKbn = tannitsuRow.NKariSeikyuKbn
        furikaeRow.NKariKamokuName = tannitsuRow.NKariKamokuName
        furikaeRow.NKariHojoName = tannitsuRow.NKariHojoName
        furikaeRow.NKariInputKbnName = tannitsuRow.NKariInputKbnName
        furikaeRow.NKariZeiritsuKbnName = tannitsuRow.NKariZeiritsuKbnName
        furikaeRow.NKariKazeiKbnName = tannitsuRow.NKariKazeiKbnName
        furikaeRow.NKariSeikyuKbnCode = tannitsuRow.NKariSeikyuKbnCode
        furikaeRow.NKariSeikyuKbnName = tannitsuRow.NKariSeikyuKbnName
        furikaeRow.NKariShohizeiTorihikiKbn = tannitsuRow.NShohizeiTorihikiKbn
        ' The initial tax amount is the sum of the two tax values, for example 80 + 20 = 100. It
        ' may be replaced in the non-omit branch below or set to 0 by the final check.
        furikaeRow.NKariShohizeiKingaku = tannitsuRow.KariKariUkeShohizei + tannitsuRow.KariKariBaraiShohizei
        furikaeRow.NKariKingaku = tannitsuRow.NKingaku

        ' Amount adjustment runs only for non-exempt rows where either side's input kind is "1".
        ' Otherwise the copied amounts are kept, apart from the final zeroing check.
        If Not isMenzei Then
            Dim zeiKariInputFlg = tannitsuRow.KariInputKbn = "1" OrElse tannitsuRow.KashiInputKbn = "1"
            If zeiKariInputFlg Then
                ' Looks up the seikyu entries for both sides. A missing entry falls back to a new
                ' ZaiFwSeikyuKbnData so the ControlKbn comparisons below never read from Nothing.
                Dim kariInfoSeikyu = SeikyuKbnData.FirstOrDefault(Function(s) s.SeikyuKbn = tannitsuRow.KariSeikyuKbn)
                Dim kariSeikyu As ZaiFwSeikyuKbnData = If(kariInfoSeikyu IsNot Nothing,
                                                                kariInfoSeikyu, New ZaiFwSeikyuKbnData)
                Dim kashiInfoSeikyu = SeikyuKbnData.FirstOrDefault(Function(s) s.SeikyuKbn = tannitsuRow.KashiSeikyuKbn)
                ' The Kashi side's ControlKbn "2" takes precedence. With KariInputKbn "0",
                ' KariKingaku grows by ShohizeiKingaku (1000 with tax 100 becomes 1100). With "1"
                ' it is replaced by KariHasseigaku. If only the Kari side is "2", neither branch
                ' runs and the amounts stay as copied.
                Dim kashiSeikyu As ZaiFwSeikyuKbnData = If(kashiInfoSeikyu IsNot Nothing,
                                                                kashiInfoSeikyu, New ZaiFwSeikyuKbnData)

                '行更新に伴い仮受け仮払もREGAuKariKingakuセット項目と同様の処理を行う
                If kashiSeikyu.ControlKbn = "2" Then
                    '消費税額入力フラグが「立つ」
                    '仮受け仮払の入力区分にかかわらず、金額は実額
                    If tannitsuRow.KariInputKbn = "0" Then
                        '仮受け仮払時金額（税込額）を発生額として設定
                        furikaeRow.KariKingaku += tannitsuRow.ShohizeiKingaku
                    ElseIf tannitsuRow.KariInputKbn = "1" Then
                        '仮受け仮払時金額（はしがき外額）を発生額として設定
                        furikaeRow.KariKingaku = tannitsuRow.KariHasseigaku
                    End If
                ElseIf kariSeikyu.ControlKbn <> "2" AndAlso kashiSeikyu.ControlKbn <> "2" Then
                    '消費税額入力フラグが「降りる」
                    '仮受け仮払共に「降りる」場合
                    '仮受け額、仮払額の入力区分にかかわらず、金額は実額
                    If tannitsuRow.IsZeigakuDenpyoOmit Then

                        ' Neither side's ControlKbn is "2" and the tax is omitted from the slip.
                        ' In this case the tax is folded into KariKingaku only when the Kari input
                        ' kind is "0".
                        If tannitsuRow.KariInputKbn = "0" Then
                            furikaeRow.KariKingaku += tannitsuRow.ShohizeiKingaku
                        End If

                    Else
                        ' When the tax is not omitted, the summed tax amount set earlier is
                        ' replaced by the row's own NShohizeiKingaku.
                        furikaeRow.NKariShohizeiKingaku = tannitsuRow.NShohizeiKingaku
                    End If
                End If
            End If
        End If

        ' This check runs even for exempt rows. With input kind "0", or a taxation kind in
        ' KazeiKbnKamotsuList, it blanks the tax transaction kind and sets the tax amount to 0,
        ' overriding the tax values set above.
        If furikaeRow.KariInputKbn = "0" OrElse KazeiKbnKamotsuList.Contains(furikaeRow.KariKazeiKbn) Then
            furikaeRow.NKariShohizeiTorihikiKbn = String.Empty
            furikaeRow.KariShohizeiKingaku = 0
        End If
        ' The remaining descriptive fields are copied last because the tax logic above does not
        ' depend on them.
        furikaeRow.NKariTekiyo = tannitsuRow.NTekiyo
        furikaeRow.NKariKakuninMarkName = tannitsuRow.NKakuninMarkName
        furikaeRow.NKariFusenColorKbn = tannitsuRow.NFusenColorKbn
        furikaeRow.NKariTokureiName = tannitsuRow.NTokureiName
        furikaeRow.NKariIsZeigakuOverWrite = tannitsuRow.NIsZeigakuOverWrite
        furikaeRow.NKariIsZeigakuDenpyoOmit = tannitsuRow.NIsZeigakuDenpyoOmit
    End Sub

End Class
