' Handles events in this form's journal input area: embedded-guide selections in the tekiyo
' column, focus and key movement through the extended tekiyo, fusen and kakunin mark fields, and
' function-key labels. A guide selection copies tax and seikyu classes from the chosen row into
' the aitekata controls, then refreshes colours and the amount area. The flags isForwardTabMove
' and isForwardTabMoveByEnter are shared state. The key-exit and ProcessDialogKey handlers set
' them before moving focus. The GotFocus handlers read them to decide whether a field skips
' itself, and clear them when focus stays.
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region " 仕訳入力エリア"

    ''' <summary>
    ''' 摘要列で行のフォーカス変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_GuideSelected(ByVal selectCode As Object) Handles uclTekiyo.GuideSelected
        Try
            ' In Reference mode the handler returns before touching any control, so even the final
            ' focus reset is skipped.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Return
            End If
            Dim nShohizeiCode As Nullable(Of DateTime) = Nothing
            ' The copying below happens only when IsUseShohizei reports consumption tax in use;
            ' otherwise the handler just returns focus to the tekiyo column.
            If IsUseShohizei(nShohizeiCode) Then
                Dim invoiceGuideDataCheck As Boolean = False
                Dim nyuShukkinCheck As NyuShukkinType = Me.GetAitekataNyuShukkin()
                ' The side comes from whichever amount box holds a value, checking the deposit box
                ' first. GetAitekataNyuShukkin is used only when both boxes are empty, and the
                ' debit/credit branches below use this side to decide whether a guide row applies.
                If Me.txtNyukingaku.Value IsNot Nothing Then
                    nyuShukkinCheck = NyuShukkinType.Nyukin
                ElseIf Me.txtShukkingaku.Value IsNot Nothing Then
                    nyuShukkinCheck = NyuShukkinType.Shukkin
                Else
                    nyuShukkinCheck = Me.GetAitekataNyuShukkin()
                End If
                ' A numeric string starting with a plus sign is treated as an invoice special-case
                ' number; for example "+3" matches the first row whose TSNumber converts to 3. A
                ' Nothing selectCode makes GetType throw, which the Catch reports.
                If selectCode.GetType() Is GetType(String) AndAlso selectCode.ToString().StartsWith("+") AndAlso IsNumeric(selectCode) Then
                    Dim invoiceRow = InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(
                                            Function(row) Convert.ToInt32(row.TSNumber) = selectCode)
                    If invoiceRow IsNot Nothing Then
                        Me.SetInvoiceTokurei(invoiceRow.TokureiName)
                    End If
                    ' This branch sets focus and returns itself, so none of the guide-specific
                    ' copying below runs for a plus-prefixed code.
                    Me.uclTekiyo.Focus()
                    Return
                ElseIf Me.CurrentImplantGuide Is RensoTekiyoGuide AndAlso Me.uclTekiyo.KamokuNaibuID_Shitei = -1 Then
                    ' When KariKashiClick is set the selection changes nothing; only a plain
                    ' selection copies classes.
                    If RensoTekiyoGuide.KariKashiClick Then
                    ElseIf Not RensoTekiyoGuide.KariKashiClick Then
                        ' The row is looked up with the credit-side kamoku ID held by the tekiyo
                        ' control together with the selected code.
                        Dim selectRow = Me.RensoTekiyoGuide.GetSelectRow(selectCode, Me.uclTekiyo.KamokuNaibuID_Kashi)
                        If selectRow IsNot Nothing Then
                            If Not selectRow.IsKazeiKbnNull OrElse
                              Not selectRow.IsSeikyuKbnNull Then
                                If Not selectRow.IsKazeiKbnNull Then
                                    Me.uclAitekataInputKbn.DBValue = selectRow.NInputKbn
                                    ' The tax rate passes through ReplaceZeiritsuKbn before it is
                                    ' set, while the input and kazei classes are copied as stored.
                                    Me.uclAitekataZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(selectRow.NZeiRituKbn)
                                    Me.uclAitekataKazeiKbn.DBValue = selectRow.NKazeiKbn
                                End If
                                If Not selectRow.IsSeikyuKbnNull Then
                                    Me.uclAitekataSeikyuKbn.DBValue = selectRow.SeikyuKbn

                                    'DBNullの場合保持されている値と一致する値をデフォルト値検索を行い修正
                                    If Me.uclAitekataSeikyuKbn.DBValue Is DBNull.Value Then
                                        ' The match is by SeikyuKbnName text, skipping rows with
                                        ' no name. When no row matches, Nothing is what
                                        ' SeikyuKbnCheckToSet receives along with all four
                                        ' aitekata controls.
                                        Dim seikyuKbnData = Me.SeikyuDataMaster().FirstOrDefault(Function(row) Not row.SeikyuKbnName Is Nothing AndAlso row.SeikyuKbnName.Equals(selectRow.SeikyuKbn))
                                        Me.SeikyuKbnCheckToSet(Me.uclAitekataInputKbn, Me.uclAitekataZeiritsuKbn, Me.uclAitekataKazeiKbn, Me.uclAitekataSeikyuKbn, seikyuKbnData)
                                    End If
                                    ' Back colour and amount area are refreshed only after the
                                    ' seikyu class is final, so they reflect the value set above.
                                    Me.SetSeikyuKbnBackColor()
                                    KingakuAreaControl()
                                    'インボイス特例の反映
                                    If Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.InvoiceTokureiLoad) _
                                        AndAlso RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                        ' The flag is raised once and the guide is shown again;
                                        ' only this associative branch re-shows the guide, the key
                                        ' and code branches below just set the flag.
                                        RensoTekiyoGuide.IsInvoiceTokurei = True
                                        RensoTekiyoGuide.ShowGuide()
                                    End If
                                End If
                                If Not selectRow.IsKazeiKbnNull Then
                                    ' Runs after the seikyu step so it reads the kazei class the
                                    ' control now holds, which SeikyuKbnCheckToSet may have
                                    ' replaced.
                                    Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue), 0)
                                End If
                                invoiceGuideDataCheck = True
                                SetTekiyoTokureiName(selectRow.SeikyuKbn, selectRow.TokureiName)
                            End If
                        End If
                    End If

                ElseIf Me.CurrentImplantGuide Is KeyTekiyoGuide Then

                    ' CInt fails for a non-numeric selectCode; the exception ends the handler in
                    ' the Catch, so focus is not reset.
                    Dim selectRow = Me.KeyTekiyoGuide.GetSelectRow_Meisai(CInt(selectCode))
                    If selectRow IsNot Nothing AndAlso
                       (Not selectRow.IsKazeiKbnNull OrElse
                        Not selectRow.IsSeikyuKbnNull) Then

                        ' Debit rows ("0") apply only when the side is not Nyukin, and credit rows
                        ' ("1") only when it is. For example, a row marked "0" with a deposit
                        ' amount entered copies nothing. Any other KariKashiKbn value also copies
                        ' nothing.
                        If selectRow.KariKashiKbn.Equals("0") Then '借方の場合
                            If nyuShukkinCheck <> NyuShukkinType.Nyukin Then
                                If Not selectRow.IsKazeiKbnNull Then
                                    Me.uclAitekataInputKbn.DBValue = selectRow.NInputKbn
                                    Me.uclAitekataZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(selectRow.NZeiRituKbn)
                                    Me.uclAitekataKazeiKbn.DBValue = selectRow.NKazeiKbn
                                End If
                                If Not selectRow.IsSeikyuKbnNull Then
                                    Me.uclAitekataSeikyuKbn.DBValue = selectRow.SeikyuKbn

                                    'DBNullの場合保持されている値と一致する値をデフォルト値検索を行い修正
                                    If Me.uclAitekataSeikyuKbn.DBValue Is DBNull.Value Then
                                        Dim seikyuKbnData = Me.SeikyuDataMaster().FirstOrDefault(Function(row) Not row.SeikyuKbnName Is Nothing AndAlso row.SeikyuKbnName.Equals(selectRow.SeikyuKbn))
                                        Me.SeikyuKbnCheckToSet(Me.uclAitekataInputKbn, Me.uclAitekataZeiritsuKbn, Me.uclAitekataKazeiKbn, Me.uclAitekataSeikyuKbn, seikyuKbnData)
                                    End If
                                    Me.SetSeikyuKbnBackColor()
                                    KingakuAreaControl()
                                    'インボイス特例の反映
                                    If Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.InvoiceTokureiLoad) _
                                        AndAlso RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                        RensoTekiyoGuide.IsInvoiceTokurei = True
                                    End If
                                End If
                                If Not selectRow.IsKazeiKbnNull Then
                                    Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue), 0)
                                End If
                                invoiceGuideDataCheck = True
                            End If
                        ElseIf selectRow.KariKashiKbn.Equals("1") Then '貸方の場合
                            ' Mirror of the debit case with the side test reversed; the copying
                            ' steps are the same.
                            If nyuShukkinCheck = NyuShukkinType.Nyukin Then
                                If Not selectRow.IsKazeiKbnNull Then
                                    Me.uclAitekataInputKbn.DBValue = selectRow.NInputKbn
                                    Me.uclAitekataZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(selectRow.NZeiRituKbn)
                                    Me.uclAitekataKazeiKbn.DBValue = selectRow.NKazeiKbn
                                End If
                                If Not selectRow.IsSeikyuKbnNull Then
                                    Me.uclAitekataSeikyuKbn.DBValue = selectRow.SeikyuKbn

                                    'DBNullの場合保持されている値と一致する値をデフォルト値検索を行い修正
                                    If Me.uclAitekataSeikyuKbn.DBValue Is DBNull.Value Then
                                        Dim seikyuKbnData = Me.SeikyuDataMaster().FirstOrDefault(Function(row) Not row.SeikyuKbnName Is Nothing AndAlso row.SeikyuKbnName.Equals(selectRow.SeikyuKbn))
                                        Me.SeikyuKbnCheckToSet(Me.uclAitekataInputKbn, Me.uclAitekataZeiritsuKbn, Me.uclAitekataKazeiKbn, Me.uclAitekataSeikyuKbn, seikyuKbnData)
                                    End If
                                    Me.SetSeikyuKbnBackColor()
                                    KingakuAreaControl()
                                    'インボイス特例の反映
                                    If Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.InvoiceTokureiLoad) _
                                        AndAlso RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                        RensoTekiyoGuide.IsInvoiceTokurei = True
                                    End If
                                End If
                                If Not selectRow.IsKazeiKbnNull Then
                                    Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue), 0)
                                End If
                                invoiceGuideDataCheck = True
                            End If
                        End If
                        ' Unlike the associative branch, this runs whether or not the side check
                        ' let the classes be copied.
                        SetTekiyoTokureiName(selectRow.SeikyuKbn, selectRow.TokureiName)
                    End If

                ElseIf Me.CurrentImplantGuide Is CodeTekiyoGuide Then

                    ' Code-guide rows are looked up by the code's text, so no numeric conversion
                    ' happens here; the rest mirrors the key-guide branch.
                    Dim selectRow = Me.CodeTekiyoGuide.GetSelectRow(selectCode.ToString)
                    If selectRow IsNot Nothing AndAlso
                       (Not selectRow.IsKazeiKbnNull OrElse
                        Not selectRow.IsSeikyuKbnNull) Then
                        If selectRow.KariKashiKbn.Equals("0") Then '借方の場合
                            If nyuShukkinCheck <> NyuShukkinType.Nyukin Then
                                If Not selectRow.IsKazeiKbnNull Then
                                    Me.uclAitekataInputKbn.DBValue = selectRow.NInputKbn
                                    Me.uclAitekataZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(selectRow.NZeiRituKbn)
                                    Me.uclAitekataKazeiKbn.DBValue = selectRow.NKazeiKbn
                                End If
                                If Not selectRow.IsSeikyuKbnNull Then
                                    Me.uclAitekataSeikyuKbn.DBValue = selectRow.SeikyuKbn

                                    'DBNullの場合保持されている値と一致する値をデフォルト値検索を行い修正
                                    If Me.uclAitekataSeikyuKbn.DBValue Is DBNull.Value Then
                                        Dim seikyuKbnData = Me.SeikyuDataMaster().FirstOrDefault(Function(row) Not row.SeikyuKbnName Is Nothing AndAlso row.SeikyuKbnName.Equals(selectRow.SeikyuKbn))
                                        Me.SeikyuKbnCheckToSet(Me.uclAitekataInputKbn, Me.uclAitekataZeiritsuKbn, Me.uclAitekataKazeiKbn, Me.uclAitekataSeikyuKbn, seikyuKbnData)
                                    End If
                                    Me.SetSeikyuKbnBackColor()
                                    KingakuAreaControl()
                                    'インボイス特例の反映
                                    If Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.InvoiceTokureiLoad) _
                                        AndAlso RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                        RensoTekiyoGuide.IsInvoiceTokurei = True
                                    End If
                                End If
                                If Not selectRow.IsKazeiKbnNull Then
                                    Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue), 0)
                                End If
                                invoiceGuideDataCheck = True
                            End If
                        ElseIf selectRow.KariKashiKbn.Equals("1") Then '貸方の場合
                            If nyuShukkinCheck = NyuShukkinType.Nyukin Then
                                If Not selectRow.IsKazeiKbnNull Then
                                    Me.uclAitekataInputKbn.DBValue = selectRow.NInputKbn
                                    Me.uclAitekataZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(selectRow.NZeiRituKbn)
                                    Me.uclAitekataKazeiKbn.DBValue = selectRow.NKazeiKbn
                                End If
                                If Not selectRow.IsSeikyuKbnNull Then
                                    Me.uclAitekataSeikyuKbn.DBValue = selectRow.SeikyuKbn

                                    'DBNullの場合保持されている値と一致する値をデフォルト値検索を行い修正
                                    If Me.uclAitekataSeikyuKbn.DBValue Is DBNull.Value Then
                                        Dim seikyuKbnData = Me.SeikyuDataMaster().FirstOrDefault(Function(row) Not row.SeikyuKbnName Is Nothing AndAlso row.SeikyuKbnName.Equals(selectRow.SeikyuKbn))
                                        Me.SeikyuKbnCheckToSet(Me.uclAitekataInputKbn, Me.uclAitekataZeiritsuKbn, Me.uclAitekataKazeiKbn, Me.uclAitekataSeikyuKbn, seikyuKbnData)
                                    End If
                                    Me.SetSeikyuKbnBackColor()
                                    KingakuAreaControl()
                                    'インボイス特例の反映
                                    If Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.InvoiceTokureiLoad) _
                                        AndAlso RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                        RensoTekiyoGuide.IsInvoiceTokurei = True
                                    End If
                                End If
                                If Not selectRow.IsKazeiKbnNull Then
                                    Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue), 0)
                                End If
                                invoiceGuideDataCheck = True
                            End If
                        End If
                        SetTekiyoTokureiName(selectRow.SeikyuKbn, selectRow.TokureiName)
                    End If
                ElseIf Me.CurrentImplantGuide Is TorihikisakiGuide Then
                    Dim invoiceBangoErrCheck As Boolean = False
                    ' Invoice checking applies only when the aitekata kazei class row marks seikyu
                    ' as valid (SeikyuYukoKbn "1"); with no selected row the check is skipped.
                    Dim invoiceKazeiKbnCheck As Boolean = If(Me.uclAitekataKazeiKbn.GetSelectRow() IsNot Nothing AndAlso Me.uclAitekataKazeiKbn.GetSelectRow().SeikyuYukoKbn = "1", True, False)
                    If invoiceKazeiKbnCheck Then
                        Dim selectRow As CmmTorihikisakiData.M_CmmTorihikisakiRow = Me.TorihikisakiGuide.GetSelectRow(selectCode.ToString)
                        If Not selectRow Is Nothing Then
                            ' The partner's invoice number is first checked against ValidDate, and
                            ' that result is handed with the partner row to CheckShiwakeInvoice.
                            Dim chkResult As WebInvoiceNumberResult = Me.CheckWebInvoiceNumber(selectRow.InvoiceNumber, Me.ValidDate)
                            Me.CheckShiwakeInvoice(selectRow.InvoiceNumber, invoiceBangoErrCheck, invoiceKazeiKbnCheck, selectRow, chkResult)
                        End If
                    End If
                End If
            End If
            ' Focus returns to the tekiyo column after every branch that completes, including when
            ' tax is not in use.
            Me.uclTekiyo.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要で埋め込みガイドを選択した時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclTekiyo_TekiyoGuideOpened() Handles uclTekiyo.TekiyoGuideOpened
        Try
            '摘要ガイドの表示区分を取得
            If Not GetGuideDispKbn(Me.uclTekiyo) Then

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")

                If TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor Then

                    SetFunction(FunctionType.SF9Key, "")

                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要埋め込みガイドが表示された時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclTekiyo_OppenTorihikisakiFilter() Handles uclTekiyo.OppenTorihikisakiFilter
        Try
            ' The filter's kamoku type is derived from both the own and the aitekata kamoku rows,
            ' passed as each control currently selects them.
            Me.TorihisakiFilterOpen(Me.GetTorihikisakiKamokuType(Me.uclKamokuCode.GetSelectRow(), Me.uclAitekataKamokuCode.GetSelectRow()))
        Catch ex As Exception
            UIUtil.ShowErrorMessage("取引先情報絞込条件指定の処理で例外が発生しました", ex)
        End Try
    End Sub

    Private Sub txtKakuchoTekiyo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKakuchoTekiyo.GotFocus
        Try
            '拡張摘要にフォーカスがある場合、摘要ガイド表示ェリアを摘要ガイドMAXにする
            Me.ChangeImplantGuideArea(False)

            ' Arriving by a forward Enter or Tab ends the forward move here, because this field
            ' never skips itself.
            If Me.isForwardTabMove Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("拡張摘要にフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub txtKakuchoTekiyo_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles txtKakuchoTekiyo.KeyExit
        Try
            ' Enter sets both flags and Tab only isForwardTabMove; the next control's GotFocus
            ' reads them to decide whether to skip. Other exit keys leave the flags as they were.
            If e.Key = ExitKeys.Enter Then
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
            ElseIf e.Key = ExitKeys.Tab Then
                Me.isForwardTabMove = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("拡張摘要からキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub

    Private Sub lblAdditionalInfoInput_DoubleClick(sender As Object, e As EventArgs) Handles lblAdditionalInfoInput.DoubleClick
        Try
            ' Without a current entry the double-click does nothing.
            If CurrentShiwakeDenpyo IsNot Nothing Then
                ShowReciptImage(CurrentShiwakeDenpyo.SerialNumber, lblAdditionalInfoInput, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("付加情報のダブルクリック時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFusen_GotFocus(sender As Object, e As EventArgs) Handles uclFusen.GotFocus
        Try
            Me.ChangeImplantGuideArea(False)

            ' A field whose input setting is "2" passes focus on only during a forward move and
            ' leaves the flags set, so the following field can skip too. Reached by click or a
            ' backward move, it keeps focus.
            If GetInputSettei(sender).Equals("2") AndAlso Me.isForwardTabMove Then
                Me.SelectNextControl(sender, True, True, True, True)
            Else
                If Me.isForwardTabMove Then
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("付箋紙にフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter returns True so the key is reported handled; Tab and the shifted keys move focus but
    ''' return False, as does every other key. Flags are set before SelectNextControl because the
    ''' next control's GotFocus reads them.
    ''' </summary>
    Private Function ProcessDialogKeyFusen(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If keyData = Keys.Enter Then
            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True
            Me.SelectNextControl(Me.uclFusen, True, True, True, True)
            Return True
        ElseIf keyData = Keys.Tab Then
            Me.isForwardTabMove = True
            Me.SelectNextControl(Me.uclFusen, True, True, True, True)
        ElseIf keyData = (Keys.Enter Or Keys.Shift) OrElse keyData = (Keys.Tab Or Keys.Shift) Then
            Me.SelectNextControl(Me.uclFusen, False, True, True, True)
        End If

        Return False

    End Function

    Private Sub uclKakuninMark_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKakuninMark.GotFocus
        Try
            'メッセージガイドに表示されている摘要ガイドの表示を切り替える
            '操作ガイドをMIN
            Me.ChangeImplantGuideArea(False)

            ' Same skip rule as the fusen field: only a forward move past a field with setting "2"
            ' carries on to the next control.
            If GetInputSettei(sender).Equals("2") AndAlso Me.isForwardTabMove Then
                Me.SelectNextControl(sender, True, True, True, True)
            Else
                If Me.isForwardTabMove Then
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認マークにフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

    Private Function ProcessDialogKeyKakuninMark(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            If keyData = Keys.Enter Then
                ' On Enter an empty mark is filled from the previous entry's mark, but only past
                ' the first entry. With CurrentDenpyoIndex 2 the mark is copied from
                ' PreShiwakeDenpyo; with 1 it stays empty.
                If Me.uclKakuninMark.DBValue Is DBNull.Value AndAlso 1 < CurrentDenpyoIndex Then
                    Me.uclKakuninMark.SetKakuninMarkNaibuID(PreShiwakeDenpyo.KakuninMarkNaibuID)
                End If
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True
                Me.SelectNextControl(Me.uclKakuninMark, True, True, True, True)
                ' Enter is reported handled; Tab and the shifted keys move focus but fall through
                ' to return False.
                Return True
            ElseIf keyData = Keys.Tab Then
                Me.isForwardTabMove = True
                Me.SelectNextControl(Me.uclKakuninMark, True, True, True, True)
            ElseIf keyData = (Keys.Enter Or Keys.Shift) OrElse keyData = (Keys.Tab Or Keys.Shift) Then
                Me.SelectNextControl(Me.uclKakuninMark, False, True, True, True)
            End If

            Return False

        Catch ex As Exception
            ' After an exception the function ends without a Return, so it yields False and the
            ' key is not reported handled.
            UIUtil.ShowErrorMessage("確認マークからキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Function

    Private Sub txtNyukingaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNyukingaku.Enter
        Try
            ' Labels F4 as the calculator while the deposit amount has focus; the label is not
            ' cleared in this handler.
            SetFunction(FunctionType.F4Key, "電卓")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入金額にフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

#End Region
End Class
