' Handles picks made from the embedded guides of the tekiyo field on an entry input form. When
' consumption tax is in use, a row chosen from the renso, key or code tekiyo guide copies its
' input, rate, kazei and seikyu values onto the Kari or the Kashi side controls. The handler then
' recolors the seikyu control, calls KingakuAreaControl and may raise the IsInvoiceTokurei flag on
' RensoTekiyoGuide. A Torihikisaki guide pick shows that partner's invoice number, and the Clear
' button blanks it again. Leave events on the tax, bumon, hojo, kamoku and tekiyo controls recolor
' the control and then recompute tab stops.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTree
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits frmZaiFwShiwakeInputBase

#Region "イベント処理"

    ''' <summary>
    ''' 摘要で埋め込みガイドを選択した時に実行するイベントハンドラ
    ''' </summary>
    Private Sub uclTekiyo_GuideSelected(ByVal selectCode As Object) Handles uclTekiyo.GuideSelected
        ' Any exception in the branches below, including a failed CInt on selectCode, ends up in
        ' the error dialog instead of leaving the event.
        Try

            '税区分連動項目連動対象時の処理
            If Me.IsUseShohizei Then

                ' Only a String that starts with "+" and that IsNumeric accepts takes this path.
                ' For example "+5" passes, "+A" fails IsNumeric, and a boxed Integer fails the
                ' type test, so those go on to the guide-specific branches.
                If selectCode.GetType() Is GetType(String) AndAlso selectCode.ToString().StartsWith("+") AndAlso IsNumeric(selectCode) Then

                    ' FirstOrDefault yields Nothing when no invoice tokurei row has this
                    ' TorihikisakiCode; when several rows match, the first one in table order
                    ' wins.
                    Dim tokureiInfo As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow = InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Where(Function(n) n.TorihikisakiCode = selectCode).FirstOrDefault

                    If tokureiInfo IsNot Nothing Then
                        ' Only the tokurei name is applied here; none of the Kari or Kashi tax
                        ' controls are touched on this path.
                        SetInvoiceTokurei(tokureiInfo.TokureiName)
                    End If

                    uclTekiyo.Focus()

                    ' The early Return also skips the Torihikisaki invoice-number block further
                    ' down, so a "+" code never changes txtInvoiceNumber.
                    Return
                End If


                ' The renso branch needs KamokuNaibuID_Shitei to be -1. With any other value the
                ' chain moves on to the key and code guide comparisons instead of handling the
                ' renso row.
                If Me.CurrentImplantGuide Is Me.RensoTekiyoGuide AndAlso uclTekiyo.KamokuNaibuID_Shitei = -1 Then
                    '適用連動ガイドの時
                    Dim Row As Object
                    ' KariKashiClick decides two things: which side's KamokuNaibuID is used for
                    ' the row lookup, and which side's controls receive the values. The ElseIf
                    ' below is effectively the Else of this Boolean test.
                    If Me.RensoTekiyoGuide.KariKashiClick Then
                        Row = Me.RensoTekiyoGuide.GetSelectRow(CInt(selectCode), uclTekiyo.KamokuNaibuID_Kari)
                        ' Row is declared As Object, so IsKazeiKbnNull and the other members are
                        ' bound late at run time. A row with neither KazeiKbn nor SeikyuKbn set
                        ' leaves the form unchanged.
                        If Row IsNot Nothing AndAlso (Not Row.IsKazeiKbnNull OrElse Not Row.IsSeikyuKbnNull) Then
                            If Not Row.IsKazeiKbnNull Then
                                uclKariInputKbn.DBValue = Row.NInputKbn
                                ' The stored rate code goes through ReplaceZeiritsuKbn before it
                                ' reaches the control rather than being assigned raw.
                                uclKariZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(Row.NZeiRituKbn)
                                uclKariKazeiKbn.DBValue = Row.NKazeiKbn
                            End If
                            If Not Row.IsSeikyuKbnNull Then
                                uclKariSeikyuKbn.DBValue = Row.SeikyuKbn

                                ' If the control still holds DBNull after the assignment, the
                                ' SeikyuDataMaster entry whose NCode equals Nothing is looked up
                                ' and passed to SeikyuKbnCheckToSet. That rec is itself Nothing
                                ' when no master entry matches.
                                If uclKariSeikyuKbn.DBValue Is DBNull.Value Then
                                    Dim rec As ZaiFwSeikyuKbnData = Me.SeikyuDataMaster.Where(Function(n) n.NCode = Nothing).FirstOrDefault
                                    SeikyuKbnCheckToSet(uclKariInputKbn, uclKariZeiritsuKbn, uclKariKazeiKbn, uclKariSeikyuKbn, rec)
                                End If

                                ' The color is chosen from the current tab-stop flag and the kazei
                                ' value, so it must run after the kazei control has been filled
                                ' above.
                                SetSeikyuKbnBackColor(uclKariSeikyuKbn, tabStopKariSeikyuKbn, uclKariKazeiKbn.DBValue)

                                KingakuAreaControl(True)
                                ' The flag is set only once. ShowGuide is called only on the pick
                                ' that flips IsInvoiceTokurei from False to True, not on later
                                ' picks.
                                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) AndAlso Not Me.RensoTekiyoGuide.IsInvoiceTokurei Then
                                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                    Me.RensoTekiyoGuide.ShowGuide()
                                End If
                            End If
                            If Not Row.IsKazeiKbnNull Then
                                ' The own side's kazei value is passed first and the other side's
                                ' second; the Kashi branch swaps this order.
                                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKariKazeiKbn.DBValue), NInt(uclKashiKazeiKbn.DBValue))
                            End If
                            ' Runs whenever the outer test passed, even if SeikyuKbn was null and
                            ' only the kazei values were copied.
                            SetTekiyoTokureiName(Row.SeikyuKbn, Row.TokureiName)
                        End If

                    ElseIf Me.RensoTekiyoGuide.KariKashiClick = False Then
                        ' The Kashi lookup uses uclTekiyo.KamokuNaibuID_Kashi, mirroring the Kari
                        ' lookup above.
                        Row = Me.RensoTekiyoGuide.GetSelectRow(CInt(selectCode), uclTekiyo.KamokuNaibuID_Kashi)
                        If Row IsNot Nothing Then

                            ' The same non-null test as on the Kari side, split into nested Ifs
                            ' with the same effect.
                            If (Not Row.IsKazeiKbnNull OrElse Not Row.IsSeikyuKbnNull) Then
                                If Not Row.IsKazeiKbnNull Then
                                    uclKashiInputKbn.DBValue = Row.NInputKbn
                                    uclKashiZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(Row.NZeiRituKbn)
                                    uclKashiKazeiKbn.DBValue = Row.NKazeiKbn
                                End If
                                If Not Row.IsSeikyuKbnNull Then
                                    uclKashiSeikyuKbn.DBValue = Row.SeikyuKbn

                                    If uclKashiSeikyuKbn.DBValue Is DBNull.Value Then
                                        Dim rec As ZaiFwSeikyuKbnData = Me.SeikyuDataMaster.Where(Function(n) n.NCode = Nothing).FirstOrDefault
                                        SeikyuKbnCheckToSet(uclKashiInputKbn, uclKashiZeiritsuKbn, uclKashiKazeiKbn, uclKashiSeikyuKbn, rec)
                                    End If

                                    SetSeikyuKbnBackColor(uclKashiSeikyuKbn, tabStopKashiSeikyuKbn, uclKashiKazeiKbn.DBValue)

                                    KingakuAreaControl(True)
                                    If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) AndAlso Not Me.RensoTekiyoGuide.IsInvoiceTokurei Then
                                        Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                        Me.RensoTekiyoGuide.ShowGuide()
                                    End If
                                End If
                                If Not Row.IsKazeiKbnNull Then
                                    ' Argument order is Kashi kazei then Kari kazei, the reverse
                                    ' of the Kari branch.
                                    AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKashiKazeiKbn.DBValue), NInt(uclKariKazeiKbn.DBValue))
                                End If
                                SetTekiyoTokureiName(Row.SeikyuKbn, Row.TokureiName)
                            End If
                        End If
                    End If
                ElseIf Me.CurrentImplantGuide Is Me.KeyTekiyoGuide Then
                    '適用(キー)項目の時
                    Dim resultRow As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow = Me.KeyTekiyoGuide.GetSelectRow_Meisai(CInt(selectCode))
                    ' Key-guide rows carry their own side in KariKashiKbn: "0" fills the Kari
                    ' controls and "1" the Kashi controls. Any other value fills neither side, but
                    ' SetTekiyoTokureiName still runs.
                    If resultRow IsNot Nothing AndAlso (Not resultRow.IsKazeiKbnNull OrElse Not resultRow.IsSeikyuKbnNull) Then

                        If resultRow.KariKashiKbn.Equals("0") Then
                            If Not resultRow.IsKazeiKbnNull Then
                                '入力区分
                                uclKariInputKbn.DBValue = resultRow.NInputKbn
                                '消費税
                                uclKariZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(resultRow.NZeiRituKbn)
                                '課税区分
                                uclKariKazeiKbn.DBValue = resultRow.NKazeiKbn
                            End If
                            If Not resultRow.IsSeikyuKbnNull Then
                                uclKariSeikyuKbn.DBValue = resultRow.SeikyuKbn

                                If uclKariSeikyuKbn.DBValue Is DBNull.Value Then
                                    Dim rec As ZaiFwSeikyuKbnData = Me.SeikyuDataMaster.Where(Function(n) n.NCode = Nothing).FirstOrDefault
                                    SeikyuKbnCheckToSet(uclKariInputKbn, uclKariZeiritsuKbn, uclKariKazeiKbn, uclKariSeikyuKbn, rec)
                                End If

                                SetSeikyuKbnBackColor(uclKariSeikyuKbn, tabStopKariSeikyuKbn, uclKariKazeiKbn.DBValue)

                                KingakuAreaControl(True)
                                ' Unlike the renso branch, the key and code branches raise
                                ' IsInvoiceTokurei without calling ShowGuide.
                                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) AndAlso Not Me.RensoTekiyoGuide.IsInvoiceTokurei Then
                                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                End If
                            End If
                            If Not resultRow.IsKazeiKbnNull Then
                                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKariKazeiKbn.DBValue), NInt(uclKashiKazeiKbn.DBValue))
                            End If
                        ElseIf resultRow.KariKashiKbn.Equals("1") Then
                            If Not resultRow.IsKazeiKbnNull Then
                                uclKashiInputKbn.DBValue = resultRow.NInputKbn
                                uclKashiZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(resultRow.NZeiRituKbn)
                                uclKashiKazeiKbn.DBValue = resultRow.NKazeiKbn
                            End If
                            If Not resultRow.IsSeikyuKbnNull Then
                                uclKashiSeikyuKbn.DBValue = resultRow.SeikyuKbn

                                If uclKashiSeikyuKbn.DBValue Is DBNull.Value Then
                                    Dim rec As ZaiFwSeikyuKbnData = Me.SeikyuDataMaster.Where(Function(n) n.NCode = Nothing).FirstOrDefault
                                    SeikyuKbnCheckToSet(uclKashiInputKbn, uclKashiZeiritsuKbn, uclKashiKazeiKbn, uclKashiSeikyuKbn, rec)
                                End If

                                SetSeikyuKbnBackColor(uclKashiSeikyuKbn, tabStopKashiSeikyuKbn, uclKashiKazeiKbn.DBValue)

                                KingakuAreaControl(True)
                                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) AndAlso Not Me.RensoTekiyoGuide.IsInvoiceTokurei Then
                                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                End If
                            End If
                            If Not resultRow.IsKazeiKbnNull Then
                                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKashiKazeiKbn.DBValue), NInt(uclKariKazeiKbn.DBValue))
                            End If
                        End If
                        SetTekiyoTokureiName(resultRow.SeikyuKbn, resultRow.TokureiName)
                    End If

                ElseIf Me.CurrentImplantGuide Is Me.CodeTekiyoGuide Then
                    '適用(コード)項目の時
                    Dim resultRow As ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow = Me.CodeTekiyoGuide.GetSelectRow(selectCode.ToString())
                    If resultRow IsNot Nothing AndAlso (Not resultRow.IsKazeiKbnNull OrElse Not resultRow.IsSeikyuKbnNull) Then

                        ' The same "0"/"1" side selection as in the key-guide branch, applied to
                        ' the code guide row.
                        If resultRow.KariKashiKbn.Equals("0") Then
                            If Not resultRow.IsKazeiKbnNull Then
                                '入力区分
                                uclKariInputKbn.DBValue = resultRow.NInputKbn
                                '消費税
                                uclKariZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(resultRow.NZeiRituKbn)
                                '課税区分
                                uclKariKazeiKbn.DBValue = resultRow.NKazeiKbn
                            End If
                            If Not resultRow.IsSeikyuKbnNull Then
                                uclKariSeikyuKbn.DBValue = resultRow.SeikyuKbn

                                If uclKariSeikyuKbn.DBValue Is DBNull.Value Then
                                    Dim rec As ZaiFwSeikyuKbnData = Me.SeikyuDataMaster.Where(Function(n) n.NCode = Nothing).FirstOrDefault
                                    SeikyuKbnCheckToSet(uclKariInputKbn, uclKariZeiritsuKbn, uclKariKazeiKbn, uclKariSeikyuKbn, rec)
                                End If

                                SetSeikyuKbnBackColor(uclKariSeikyuKbn, tabStopKariSeikyuKbn, uclKariKazeiKbn.DBValue)

                                KingakuAreaControl(True)
                                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) AndAlso Not Me.RensoTekiyoGuide.IsInvoiceTokurei Then
                                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                End If
                            End If
                            If Not resultRow.IsKazeiKbnNull Then
                                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKariKazeiKbn.DBValue), NInt(uclKashiKazeiKbn.DBValue))
                            End If

                        ElseIf resultRow.KariKashiKbn.Equals("1") Then
                            If Not resultRow.IsKazeiKbnNull Then
                                uclKashiInputKbn.DBValue = resultRow.NInputKbn
                                uclKashiZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(resultRow.NZeiRituKbn)
                                uclKashiKazeiKbn.DBValue = resultRow.NKazeiKbn
                            End If
                            If Not resultRow.IsSeikyuKbnNull Then
                                uclKashiSeikyuKbn.DBValue = resultRow.SeikyuKbn

                                If uclKashiSeikyuKbn.DBValue Is DBNull.Value Then
                                    Dim rec As ZaiFwSeikyuKbnData = Me.SeikyuDataMaster.Where(Function(n) n.NCode = Nothing).FirstOrDefault
                                    SeikyuKbnCheckToSet(uclKashiInputKbn, uclKashiZeiritsuKbn, uclKashiKazeiKbn, uclKashiSeikyuKbn, rec)
                                End If

                                SetSeikyuKbnBackColor(uclKashiSeikyuKbn, tabStopKashiSeikyuKbn, uclKashiKazeiKbn.DBValue)

                                KingakuAreaControl(True)
                                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) AndAlso Not Me.RensoTekiyoGuide.IsInvoiceTokurei Then
                                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                End If
                            End If
                            If Not resultRow.IsKazeiKbnNull Then
                                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKashiKazeiKbn.DBValue), NInt(uclKariKazeiKbn.DBValue))
                            End If
                        End If
                        ' Applied for either side, or for neither, once the row passed the
                        ' non-null test.
                        SetTekiyoTokureiName(resultRow.SeikyuKbn, resultRow.TokureiName)
                    End If
                End If
            End If

            ' This check lies outside the IsUseShohizei block, so a Torihikisaki pick updates the
            ' invoice number even when consumption tax is not used.
            If Me.CurrentImplantGuide Is Me.TorihikisakiGuide Then
                '取引先インボイス情報の表示
                Dim tRow As CmmTorihikisakiData.M_CmmTorihikisakiRow = Me.TorihikisakiGuide.GetSelectRow(selectCode.ToString)

                If tRow IsNot Nothing Then
                    ' A blank InvoiceNumber, such as "   " which trims to empty, shows
                    ' NotRegistedInvoiceNumber; otherwise NInvoiceNumber is displayed.
                    txtInvoiceNumber.DBValue = If(tRow.InvoiceNumber.Trim.Equals(String.Empty), Me.NotRegistedInvoiceNumber, tRow.NInvoiceNumber)

                    ' Both sides are recolored from their own kazei values once the invoice number
                    ' is shown, so the seikyu colors reflect the newly selected partner.
                    If Me.IsUseShohizei Then
                        SetSeikyuKbnBackColor(uclKariSeikyuKbn, tabStopKariSeikyuKbn, uclKariKazeiKbn.DBValue)
                        SetSeikyuKbnBackColor(uclKashiSeikyuKbn, tabStopKashiSeikyuKbn, uclKashiKazeiKbn.DBValue)
                    End If
                End If
            End If

            ' Reached on every path that did not return early, so focus always goes back to the
            ' tekiyo field after a guide pick.
            uclTekiyo.Focus()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("摘要で埋め込みガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 適用欄でのキー操作での取引先フィルター画面の表示を実施する場合(埋込ガイドの移動なし）
    ''' </summary>
    Private Sub uclTekiyo_OppenTorihikisakiFilter() Handles uclTekiyo.OppenTorihikisakiFilter
        Try
            ' The kamoku type is worked out from both the Kari and the Kashi account rows, and the
            ' filter screen opens for that type.
            TorihisakiFilterOpen(GetTorihikisakiKamokuType(uclKariKamokuCode.GetSelectRow, uclKashiKamokuCode.GetSelectRow))
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("取引先情報絞込条件指定の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' クリアをクリックした時に実行するイベントハンドラ
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Try
            ' The invoice number is cleared before the seikyu colors are refreshed, so they are
            ' computed against the cleared state.
            txtInvoiceNumber.DBValue = DBNull.Value
            If Me.IsUseShohizei Then
                SetSeikyuKbnBackColor(uclKariSeikyuKbn, tabStopKariSeikyuKbn, uclKariKazeiKbn.DBValue)
                SetSeikyuKbnBackColor(uclKashiSeikyuKbn, tabStopKashiSeikyuKbn, uclKashiKazeiKbn.DBValue)
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("クリアボタン押下時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "コントロールイベント(背景色)"

    ''' <summary>
    ''' 背景色を管理するコントロールからフォーカスが外れたタイミング用イベントハンドラメソッド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub BackColorController(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariInputKbn.Leave, uclKariZeiritsuKbn.Leave, uclKariKazeiKbn.Leave, uclKariSeikyuKbn.Leave _
            , uclKashiInputKbn.Leave, uclKashiZeiritsuKbn.Leave, uclKashiKazeiKbn.Leave, uclKashiSeikyuKbn.Leave _
            , uclKariBumonCode.Leave, uclKashiBumonCode.Leave _
            , uclKariHojoCode.Leave, uclKashiHojoCode.Leave _
            , uclTekiyo.Leave _
            , uclKariKamokuCode.Leave, uclKashiKamokuCode.Leave
        ' A control in an error state keeps its color, and tab stops are then not recomputed
        ' either, because the Exit Sub returns first.
        Try
            'エラー時の処理
            If IsError(sender) Then Exit Sub
            '消費税・課税区分を使用する場合はのコントロールの場合、値に応じて背景色を変更する
            If sender Is uclKariInputKbn Then
                ' Input kbn controls always get the tab-stop color, with no flag test; the rate
                ' and kazei controls get it only when their tab-stop flag is False.
                uclKariInputKbn.BackColor = GetSkipColor(True)

            ElseIf sender Is uclKariZeiritsuKbn AndAlso tabStopKariZeiritsuKbn = False Then
                '消費税
                uclKariZeiritsuKbn.BackColor = GetSkipColor(True)

            ElseIf sender Is uclKariKazeiKbn AndAlso tabStopKariKazeiKbn = False Then
                ' With tabStopKariKazeiKbn True this test fails and control falls to the Else,
                ' which applies GetSkipColor(False) instead.
                uclKariKazeiKbn.BackColor = GetSkipColor(True)

            ElseIf sender Is uclKashiInputKbn Then
                uclKashiInputKbn.BackColor = GetSkipColor(True)

            ElseIf sender Is uclKashiZeiritsuKbn AndAlso tabStopKashiZeiritsuKbn = False Then
                uclKashiZeiritsuKbn.BackColor = GetSkipColor(True)

            ElseIf sender Is uclKashiKazeiKbn AndAlso tabStopKashiKazeiKbn = False Then
                uclKashiKazeiKbn.BackColor = GetSkipColor(True)

            ElseIf sender Is uclKariSeikyuKbn Then
                ' The seikyu controls always pass True as the tab-stop argument, together with
                ' their own side's current kazei value.
                SetSeikyuKbnBackColor(sender, True, uclKariKazeiKbn.DBValue)

            ElseIf sender Is uclKashiSeikyuKbn Then
                SetSeikyuKbnBackColor(sender, True, uclKashiKazeiKbn.DBValue)

            Else
                ' Every handled sender is a control, so the CType cannot fail here. Bumon, hojo,
                ' kamoku and tekiyo always land in this Else, as do rate and kazei controls whose
                ' tab-stop flag is True.
                CType(sender, Control).BackColor = GetSkipColor(False)
            End If

            '税区分に関連する各処理項目のタブストップを制御する
            SetShohizeiTabStopKbn()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("背景色を管理する処理中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' 行確認にフォーカスした時に実行するイベントハンドラ
    ''' </summary>
    Private Sub btnGyoAffirmation_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGyoAffirmation.Enter
        ' Entering the row confirm button switches the embedded guide area off and resets
        ' isForwardTabMove to False.
        Try
            '埋込系ガイドの切り替え制御を行う
            ChangeImplantGuideArea(False)
            isForwardTabMove = False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("行確認ボタンにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 行確認をクリックした時に実行するイベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベントデータを格納している System.EventArgs</param>
    Private Sub btnGyoAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGyoAffirmation.Click
        Try
            ' Add and Insert both confirm through AddAffirmation and Edit through EditAffirmation;
            ' any other mode leaves the click with no effect.
            If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
                Me.AddAffirmation()
            ElseIf Me.CurrentInputAreaMode = InputAreaMode.Edit Then '編集中
                Me.EditAffirmation()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("行確認ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
