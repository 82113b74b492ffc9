' Event handlers for the Furikae Denpyo input form that react to the tekiyo editor, the
' additional-info label, the fusen and the kakunin mark. The largest handler,
' uclTekiyo_GuideSelected, runs when a row is picked from the guide embedded in the tekiyo field.
' Depending on which guide is showing (Renso, Key, Code or Torihikisaki), it copies the row's
' InputKbn, ZeiritsuKbn, KazeiKbn and SeikyuKbn into either the Kari or the Kashi controls, or it
' checks the partner's invoice number. It then calls CalcShohizeigaku and puts focus back on
' uclTekiyo. The GotFocus handlers and the KeyExit handler share the isForwardTabMove and
' isForwardTabMoveByEnter flags: the KeyExit handler sets them on Enter, and the GotFocus handlers
' read them to decide whether to skip past a control or stop on it.
Option Strict On
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI


Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "メンバー"

#End Region

#Region "コントロールの宣言"

#End Region

#Region "摘要で埋め込みガイドを選択"
    ''' <summary>
    ''' 摘要で埋め込みガイドを選択した時の処理
    ''' </summary>
    ''' <param name="selectCode">選択されたID</param>
    Private Sub uclTekiyo_GuideSelected(ByVal selectCode As Object) Handles uclTekiyo.GuideSelected

        ' Any exception from the selection handling is caught here and shown in an error dialog,
        ' so it never reaches the control that raised GuideSelected.
        Try

            ' In Reference mode a guide selection must not change the entry, so the handler leaves
            ' before any field is set and before CalcShohizeigaku runs.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            ' When IsUseShohizei(Nothing) is False there are no tax fields to fill, so the handler
            ' returns without recalculating or moving focus.
            If Not Me.IsUseShohizei(Nothing) Then
                Exit Sub
            End If

            ' Only the Renso branch reads these flags. There they decide whether
            ' SetTekiyoTokureiName runs, because selectData can be a row that filled neither side.
            Dim selectKari As Boolean = False
            Dim selectKashi As Boolean = False

            ' The type check comes before StartsWith, so only a String code whose text starts with
            ' "+" is treated as an invoice tokurei choice. Integer codes from the other guides go
            ' straight to the branches below.
            If selectCode.GetType() Is GetType(String) _
                AndAlso selectCode.ToString.StartsWith("+") Then
                ' Visual Basic's IsNumeric accepts a leading plus sign, so a code like "+12"
                ' passes. A code like "+AB" fails this test and falls through to the guide
                ' branches below.
                If IsNumeric(selectCode) Then
                    Dim selectData As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow =
                        Me.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(
                            Function(item)
                                ' The match compares TokureiID with the text after the leading
                                ' plus, so "+12" looks for the row whose TokureiID is "12".
                                Return item.TokureiID = CType(selectCode, String).Substring(1)
                            End Function)
                    ' If no tokurei row matches, nothing is set, but focus is still returned.
                    If selectData IsNot Nothing Then
                        Me.SetInvoiceTokurei(selectData.TokureiName)
                    End If
                    ' This path exits here, so the CalcShohizeigaku call at the end of the method
                    ' is not reached for a tokurei selection.
                    uclTekiyo.Focus()
                    Exit Sub
                End If
            End If

            ' The branch is chosen by the reference identity of the guide currently embedded in
            ' the tekiyo area, not by the form of selectCode.
            If Me.CurrentImplantGuide Is Me.RensoTekiyoGuide Then
                ' The Renso rows are applied only when KamokuNaibuID_Shitei is -1. With any other
                ' value the whole branch is skipped and only the recalculation and focus steps
                ' run.
                If Me.uclTekiyo.KamokuNaibuID_Shitei = -1 Then
                    Dim selectData As ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow = Nothing
                    ' KariKashiClick picks the side. True fills Kari unless InputType is
                    ' FukugoKashi, and False fills Kashi unless InputType is FukugoKari. Each side
                    ' looks the row up with its own KamokuNaibuID, so the same code can give
                    ' different rows for each side.
                    If RensoTekiyoGuide.KariKashiClick AndAlso Me.InputType <> TorihikiType.FukugoKashi Then
                        selectData = Me.RensoTekiyoGuide.GetSelectRow(CType(selectCode, Integer), Me.uclTekiyo.KamokuNaibuID_Kari)
                        ' A row is applied only when it carries a KazeiKbn or a SeikyuKbn. A row
                        ' with both null sets nothing and leaves selectKari False.
                        If selectData IsNot Nothing AndAlso
                            (Not selectData.IsKazeiKbnNull OrElse Not selectData.IsSeikyuKbnNull) Then

                            ' The three tax controls are set together from the row's N-prefixed
                            ' values. The rate passes through ReplaceZeiritsuKbn before it is
                            ' stored.
                            If Not selectData.IsKazeiKbnNull Then
                                Me.uclKariInputKbn.DBValue = selectData.NInputKbn
                                Me.uclKariZeiritsuKbn.DBValue = Me.ReplaceZeiritsuKbn(selectData.NZeiRituKbn)
                                Me.uclKariKazeiKbn.DBValue = selectData.NKazeiKbn
                            End If

                            If Not selectData.IsSeikyuKbnNull Then
                                ' If the control still holds DBNull after the SeikyuKbn is
                                ' assigned, the fallback below runs. It takes the first
                                ' SeikyuDataMaster entry with the row's KazeiKbn and lets
                                ' SeikyuKbnCheckToSet fill the four Kari controls from it.
                                Me.uclKariSeikyuKbn.DBValue = selectData.SeikyuKbn
                                If Me.uclKariSeikyuKbn.DBValue Is DBNull.Value Then
                                    Dim seikyuData As ZaiFwSeikyuKbnData
                                    ' FirstOrDefault yields Nothing when no master entry has the
                                    ' same KazeiKbn, and that Nothing is passed on to
                                    ' SeikyuKbnCheckToSet as is.
                                    seikyuData = Me.SeikyuDataMaster.FirstOrDefault(Function(item)
                                                                                        Return item.KazeiKbn = selectData.KazeiKbn
                                                                                    End Function)


                                    SeikyuKbnCheckToSet(Me.uclKariInputKbn,
                                                      Me.uclKariZeiritsuKbn,
                                                      Me.uclKariKazeiKbn,
                                                      Me.uclKariSeikyuKbn,
                                                      seikyuData)
                                End If
                                ' Whenever the row carries a SeikyuKbn, the back colour of the
                                ' SeikyuKbn control is refreshed and KingakuAreaControl(True) is
                                ' called, whether or not the fallback ran.
                                Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")
                                Me.KingakuAreaControl(True)

                                ' The Renso guide is switched into tokurei mode and redisplayed
                                ' only on the first such selection. Once IsInvoiceTokurei is True,
                                ' later selections do not call ShowGuide again.
                                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Input) Then
                                    If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                        Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                        Me.RensoTekiyoGuide.ShowGuide()
                                    End If
                                End If
                            End If

                            If Not selectData.IsKazeiKbnNull Then
                                ' The selected side's KazeiKbn goes first and the opposite side's
                                ' second. The Kashi branch swaps this order, so keep the two in
                                ' step when changing either.
                                Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NInt(Me.uclKariKazeiKbn.DBValue), NInt(Me.uclKashiKazeiKbn.DBValue))
                            End If

                            ' This is set only after the null check on selectData, so the
                            ' SetTekiyoTokureiName call below can safely read selectData.
                            selectKari = True

                        End If
                    ElseIf Not RensoTekiyoGuide.KariKashiClick AndAlso Me.InputType <> TorihikiType.FukugoKari Then
                        ' This is the Kashi mirror of the Kari path. It looks the row up with
                        ' KamokuNaibuID_Kashi and fills the Kashi controls in the same order.
                        selectData = Me.RensoTekiyoGuide.GetSelectRow(CType(selectCode, Integer), Me.uclTekiyo.KamokuNaibuID_Kashi)
                        If selectData IsNot Nothing Then
                            ' The condition is the same as on the Kari side, split into two nested
                            ' checks. A row with both KazeiKbn and SeikyuKbn null leaves
                            ' selectKashi False.
                            If Not selectData.IsKazeiKbnNull OrElse Not selectData.IsSeikyuKbnNull Then

                                If Not selectData.IsKazeiKbnNull Then
                                    Me.uclKashiInputKbn.DBValue = selectData.NInputKbn
                                    Me.uclKashiZeiritsuKbn.DBValue = Me.ReplaceZeiritsuKbn(selectData.NZeiRituKbn)
                                    Me.uclKashiKazeiKbn.DBValue = selectData.NKazeiKbn
                                End If

                                If Not selectData.IsSeikyuKbnNull Then
                                    ' The DBNull fallback here uses the row's KazeiKbn, exactly as
                                    ' on the Kari side, but fills the four Kashi controls.
                                    Me.uclKashiSeikyuKbn.DBValue = selectData.SeikyuKbn
                                    If Me.uclKashiSeikyuKbn.DBValue Is DBNull.Value Then
                                        Dim seikyuData As ZaiFwSeikyuKbnData
                                        seikyuData = Me.SeikyuDataMaster.FirstOrDefault(Function(item)
                                                                                            Return item.KazeiKbn = selectData.KazeiKbn
                                                                                        End Function)


                                        SeikyuKbnCheckToSet(Me.uclKashiInputKbn,
                                                            Me.uclKashiZeiritsuKbn,
                                                            Me.uclKashiKazeiKbn,
                                                            Me.uclKashiSeikyuKbn,
                                                            seikyuData)
                                    End If
                                    Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")
                                    Me.KingakuAreaControl(True)

                                    If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Input) Then
                                        If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                            Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                            Me.RensoTekiyoGuide.ShowGuide()
                                        End If
                                    End If
                                End If

                                If Not selectData.IsKazeiKbnNull Then
                                    ' Here Kashi's KazeiKbn is passed first and Kari's second, the
                                    ' reverse of the Kari branch.
                                    Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NInt(Me.uclKashiKazeiKbn.DBValue), NInt(Me.uclKariKazeiKbn.DBValue))
                                End If

                                selectKashi = True

                            End If

                        End If
                    End If

                    ' If neither side was filled, for example when InputType excluded the side or
                    ' the row had no KazeiKbn or SeikyuKbn, the tekiyo tokurei name is left
                    ' untouched.
                    If selectKari Or selectKashi Then
                        Me.SetTekiyoTokureiName(selectData.SeikyuKbn, selectData.TokureiName)
                    End If

                End If
            ElseIf Me.CurrentImplantGuide Is Me.KeyTekiyoGuide Then
                ' For the Key guide, the Integer code selects a meisai row. The side comes from
                ' the row's own KariKashiKbn ("0" for Kari, "1" for Kashi), not from
                ' KariKashiClick.
                Dim selectData As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow =
                    Me.KeyTekiyoGuide.GetSelectRow_Meisai(CType(selectCode, Integer))

                If selectData IsNot Nothing AndAlso
                    (Not selectData.IsKazeiKbnNull OrElse Not selectData.IsSeikyuKbnNull) Then

                    ' A KariKashiKbn other than "0" or "1", or a side excluded by InputType, fills
                    ' neither side. SetTekiyoTokureiName below still runs in that case.
                    If selectData.KariKashiKbn.Equals("0") AndAlso
                        Me.InputType <> TorihikiType.FukugoKashi Then

                        If Not selectData.IsKazeiKbnNull Then
                            Me.uclKariInputKbn.DBValue = selectData.NInputKbn
                            Me.uclKariZeiritsuKbn.DBValue = Me.ReplaceZeiritsuKbn(selectData.NZeiRituKbn)
                            Me.uclKariKazeiKbn.DBValue = selectData.NKazeiKbn
                        End If

                        If Not selectData.IsSeikyuKbnNull Then
                            Me.uclKariSeikyuKbn.DBValue = selectData.SeikyuKbn
                            If Me.uclKariSeikyuKbn.DBValue Is DBNull.Value Then
                                Dim seikyuData As ZaiFwSeikyuKbnData
                                seikyuData = Me.SeikyuDataMaster.FirstOrDefault(Function(item)
                                                                                    Return item.KazeiKbn = selectData.KazeiKbn
                                                                                End Function)


                                SeikyuKbnCheckToSet(Me.uclKariInputKbn,
                                                  Me.uclKariZeiritsuKbn,
                                                  Me.uclKariKazeiKbn,
                                                  Me.uclKariSeikyuKbn,
                                                  seikyuData)
                            End If
                            Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")
                            Me.KingakuAreaControl(True)

                            ' Unlike the Renso branch, only the flag is set here. The guide on
                            ' screen stays as it is.
                            If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Input) Then
                                If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                    'keyTekiyoなので、tekiyoGuideにInvoice適用有無フラグがない為は、再検索は行わない

                                End If
                            End If
                        End If

                        If Not selectData.IsKazeiKbnNull Then
                            ' This uses the same argument order as in the Renso branch: the
                            ' selected Kari side first, then Kashi.
                            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NInt(Me.uclKariKazeiKbn.DBValue), NInt(Me.uclKashiKazeiKbn.DBValue))
                        End If

                        selectKari = True

                    ElseIf selectData.KariKashiKbn.Equals("1") AndAlso
                        Me.InputType <> TorihikiType.FukugoKari Then

                        If Not selectData.IsKazeiKbnNull Then
                            Me.uclKashiInputKbn.DBValue = selectData.NInputKbn
                            Me.uclKashiZeiritsuKbn.DBValue = Me.ReplaceZeiritsuKbn(selectData.NZeiRituKbn)
                            Me.uclKashiKazeiKbn.DBValue = selectData.NKazeiKbn
                        End If

                        If Not selectData.IsSeikyuKbnNull Then
                            Me.uclKashiSeikyuKbn.DBValue = selectData.SeikyuKbn
                            If Me.uclKashiSeikyuKbn.DBValue Is DBNull.Value Then
                                Dim seikyuData As ZaiFwSeikyuKbnData
                                seikyuData = Me.SeikyuDataMaster.FirstOrDefault(Function(item)
                                                                                    Return item.KazeiKbn = selectData.KazeiKbn
                                                                                End Function)


                                SeikyuKbnCheckToSet(Me.uclKashiInputKbn,
                                                    Me.uclKashiZeiritsuKbn,
                                                    Me.uclKashiKazeiKbn,
                                                    Me.uclKashiSeikyuKbn,
                                                    seikyuData)
                            End If
                            Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")
                            Me.KingakuAreaControl(True)

                            If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Input) Then
                                If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                    'keyTekiyoなので、tekiyoGuideにInvoice適用有無フラグがない為は、再検索は行わない
                                End If
                            End If
                        End If

                        If Not selectData.IsKazeiKbnNull Then
                            ' Kashi first, Kari second, mirroring the Kashi path of the Renso
                            ' branch.
                            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NInt(Me.uclKashiKazeiKbn.DBValue), NInt(Me.uclKariKazeiKbn.DBValue))
                        End If

                        selectKashi = True

                    End If


                    ' Unlike the Renso branch, this runs for every row that carries a KazeiKbn or
                    ' a SeikyuKbn, even when neither side was filled.
                    Me.SetTekiyoTokureiName(selectData.SeikyuKbn, selectData.TokureiName)

                End If

            ElseIf Me.CurrentImplantGuide Is Me.CodeTekiyoGuide Then
                ' The Code guide is searched with the string form of the selection, while the
                ' Renso and Key guides take an Integer.
                Dim selectData As ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow =
                   Me.CodeTekiyoGuide.GetSelectRow(selectCode.ToString)

                If selectData IsNot Nothing AndAlso
                    (Not selectData.IsKazeiKbnNull OrElse Not selectData.IsSeikyuKbnNull) Then

                    If selectData.KariKashiKbn.Equals("0") AndAlso
                        Me.InputType <> TorihikiType.FukugoKashi Then

                        If Not selectData.IsKazeiKbnNull Then
                            Me.uclKariInputKbn.DBValue = selectData.NInputKbn
                            Me.uclKariZeiritsuKbn.DBValue = Me.ReplaceZeiritsuKbn(selectData.NZeiRituKbn)
                            Me.uclKariKazeiKbn.DBValue = selectData.NKazeiKbn
                        End If

                        If Not selectData.IsSeikyuKbnNull Then
                            Me.uclKariSeikyuKbn.DBValue = selectData.SeikyuKbn
                            If Me.uclKariSeikyuKbn.DBValue Is DBNull.Value Then
                                Dim seikyuData As ZaiFwSeikyuKbnData
                                seikyuData = Me.SeikyuDataMaster.FirstOrDefault(Function(item)
                                                                                    Return item.KazeiKbn = selectData.KazeiKbn
                                                                                End Function)


                                SeikyuKbnCheckToSet(Me.uclKariInputKbn,
                                                  Me.uclKariZeiritsuKbn,
                                                  Me.uclKariKazeiKbn,
                                                  Me.uclKariSeikyuKbn,
                                                  seikyuData)
                            End If
                            Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")
                            Me.KingakuAreaControl(True)

                            ' As in the Key branch, the flag that is set is the one on
                            ' RensoTekiyoGuide, and no ShowGuide call follows.
                            If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Input) Then
                                If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                End If
                            End If
                        End If

                        If Not selectData.IsKazeiKbnNull Then
                            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NInt(Me.uclKariKazeiKbn.DBValue), NInt(Me.uclKashiKazeiKbn.DBValue))
                        End If

                        selectKari = True

                    ElseIf selectData.KariKashiKbn.Equals("1") AndAlso
                        Me.InputType <> TorihikiType.FukugoKari Then

                        If Not selectData.IsKazeiKbnNull Then
                            Me.uclKashiInputKbn.DBValue = selectData.NInputKbn
                            Me.uclKashiZeiritsuKbn.DBValue = Me.ReplaceZeiritsuKbn(selectData.NZeiRituKbn)
                            Me.uclKashiKazeiKbn.DBValue = selectData.NKazeiKbn
                        End If

                        If Not selectData.IsSeikyuKbnNull Then
                            Me.uclKashiSeikyuKbn.DBValue = selectData.SeikyuKbn
                            If Me.uclKashiSeikyuKbn.DBValue Is DBNull.Value Then
                                Dim seikyuData As ZaiFwSeikyuKbnData
                                seikyuData = Me.SeikyuDataMaster.FirstOrDefault(Function(item)
                                                                                    Return item.KazeiKbn = selectData.KazeiKbn
                                                                                End Function)


                                SeikyuKbnCheckToSet(Me.uclKashiInputKbn,
                                                    Me.uclKashiZeiritsuKbn,
                                                    Me.uclKashiKazeiKbn,
                                                    Me.uclKashiSeikyuKbn,
                                                    seikyuData)
                            End If
                            Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")
                            Me.KingakuAreaControl(True)

                            If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Input) Then
                                If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                End If
                            End If
                        End If

                        If Not selectData.IsKazeiKbnNull Then
                            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NInt(Me.uclKashiKazeiKbn.DBValue), NInt(Me.uclKariKazeiKbn.DBValue))
                        End If

                        selectKashi = True

                    End If

                    ' As in the Key branch, this runs whenever the row passed the KazeiKbn or
                    ' SeikyuKbn check, regardless of which side, if any, was filled.
                    Me.SetTekiyoTokureiName(selectData.SeikyuKbn, selectData.TokureiName)

                End If

            ElseIf Me.CurrentImplantGuide Is Me.TorihikisakiGuide Then
                ' A partner selection is checked only for a side whose selected KazeiKbn master
                ' row has SeikyuYukoKbn "1". A side with no selected row counts as False.
                Dim check_kari As Boolean = (Me.uclKariKazeiKbn.GetSelectRow IsNot Nothing AndAlso Me.uclKariKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1")
                Dim check_kashi As Boolean = (Me.uclKashiKazeiKbn.GetSelectRow IsNot Nothing AndAlso Me.uclKashiKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1")

                ' When neither side qualifies, the partner row is not even looked up, and only the
                ' recalculation and focus steps run.
                If check_kari OrElse check_kashi Then
                    Dim selectData As CmmTorihikisakiData.M_CmmTorihikisakiRow =
                        Me.TorihikisakiGuide.GetSelectRow(selectCode.ToString)
                    Dim selectResult As WebInvoiceNumberResult
                    If selectData IsNot Nothing Then

                        ' The partner's invoice number is checked against the form's ValidDate
                        ' with False as the third argument. CheckShiwakeInvoice then receives that
                        ' result together with both side flags, so it can act on Kari, Kashi or
                        ' both.
                        selectResult = Me.CheckWebInvoiceNumber(selectData.InvoiceNumber, Me.ValidDate, False)
                        CheckShiwakeInvoice(selectData.InvoiceNumber, check_kari, check_kashi, selectData, selectResult)
                    End If
                End If
            End If

            ' Every path that gets this far is recalculated with CalcShohizeigaku(False),
            ' including guide selections that filled no control.
            Me.CalcShohizeigaku(False)

            ' Focus returns to the tekiyo editor after each handled selection, so the user can
            ' keep typing the summary.
            uclTekiyo.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "摘要ガイドのオープン判定"
    ''' <summary>
    ''' 摘要欄でガイド表示要所でファンクションの表示を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_TekiyoGuideOpened() Handles uclTekiyo.TekiyoGuideOpened
        Try
            ' When GetGuideDispKbn reports False for the tekiyo editor, the F2 and F3 function
            ' labels are cleared while the embedded guide is open.
            If Not Me.GetGuideDispKbn(uclTekiyo) Then
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")

                'アクティブコントロールが摘要欄かの判定をする
                If TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor Then
                    Me.SetFunction(FunctionType.SF9Key, "")
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要埋め込みガイドが表示された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "摘要欄で取引先オープン条件フック"
    ''' <summary>
    ''' 取引先絞込条件を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_OppenTorihikisakiFilter() Handles uclTekiyo.OppenTorihikisakiFilter

        Try
            ' The partner filter type is derived from both the Kari and the Kashi kamoku rows
            ' currently selected, and is passed to TorihisakiFilterOpen.
            Me.TorihisakiFilterOpen(GetTorihikisakiKamokuType(uclKariKamokuCode.GetSelectRow, uclKashiKamokuCode.GetSelectRow))

        Catch ex As Exception
            UIUtil.ShowErrorMessage("取引先情報絞込条件指定の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

#Region "付加情報ダブルクリック処理"
    ''' <summary>
    ''' 付加情報ダブルクリック時に画像の表示
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub lblAdditionalInfoInput_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles lblAdditionalInfoInput.DoubleClick
        Try
            ' The receipt image is keyed by the current shiwake row's SerialNumber, so a double
            ' click while no row is current does nothing.
            If Me.CurrentShiwakeRow IsNot Nothing Then
                Me.ShowReciptImage(Me.CurrentShiwakeRow.SerialNumber, Me.lblAdditionalInfoInput, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("付加情報のダブルクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "付箋紙にフォーカスが当たった時の処理"
    ''' <summary>
    ''' 付箋紙にフォーカスが当たった時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFusen_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFusen.GotFocus
        Try
            ' Entering the fusen switches the implant guide area off, so the tekiyo guide is no
            ' longer embedded while this control has focus.
            Me.ChangeImplantGuideArea(False)

            ' With input setting "2", the control is skipped only when focus arrived by forward
            ' movement. SelectNextControl moves forward over tab stops, including nested controls,
            ' and wraps around. Arriving backward leaves focus here.
            If Me.GetInputSettei(sender).Equals("2") Then
                If Me.isForwardTabMove Then
                    Me.SelectNextControl(DirectCast(sender, System.Windows.Forms.Control), True, True, True, True)
                End If
            Else
                ' When the control is not skipped, focus stops here, so both forward flags are
                ' cleared. Otherwise the next GotFocus handler would treat its own arrival as part
                ' of a forward skip.
                If Me.isForwardTabMove Then
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("付箋紙にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "確認マークにフォーカスが当たった時の処理"
    ''' <summary>
    ''' 確認マークにフォーカスが当たった時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKakuninMark_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKakuninMark.GotFocus
        Try
            ' This follows the same skip rule as the fusen. The guide area is switched off, and
            ' the kakunin mark is passed over only with setting "2" during forward movement.
            Me.ChangeImplantGuideArea(False)

            If Me.GetInputSettei(sender).Equals("2") Then
                If Me.isForwardTabMove Then
                    Me.SelectNextControl(DirectCast(sender, System.Windows.Forms.Control), True, True, True, True)
                End If
            Else
                ' Clearing both flags here ends the Enter-driven forward move at the kakunin mark.
                If Me.isForwardTabMove Then
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認マークにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "確認マークからキー押下によるフォーカス喪失の処理"
    ''' <summary>
    ''' 確認マークからキー押下によるフォーカス喪失の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKakuninMark_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKakuninMark.KeyExit
        Try
            ' Only Enter sets the forward flags, which the GotFocus handlers then read to skip
            ' controls with setting "2". Other exit keys leave both flags as they were.
            If e.Key = ExitKeys.Enter Then
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認マークからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

End Class
