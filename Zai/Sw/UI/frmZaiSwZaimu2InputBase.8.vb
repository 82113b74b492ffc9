' Handles the events of the journal-entry form's summary (摘要) area and a few nearby controls. When
' the user picks an item in an embedded guide on uclTekiyo, the handler finds the chosen row in
' whichever guide is current. It copies that row's input, tax-rate, taxation and request
' classifications into the debit (Kari) or credit (Kashi) controls, then recalculates consumption
' tax. The extended-summary and sticky-note handlers share the isForwardTabMove and
' isForwardTabMoveByEnter flags: KeyExit sets them, and the next GotFocus either clears them or
' passes focus on. The remaining handlers clear function-key captions, open the client filter,
' show a receipt image and set the SF5 key.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

#Region "摘要関連"

#Region "摘要(iDSS)"

    ''' <summary>
    ''' 摘要の埋め込みガイドで選択したとき
    ''' </summary>
    ''' <param name="selectCode">選択した摘要コード</param>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_GuideSelected(ByVal selectCode As Object) _
    Handles uclTekiyo.GuideSelected
        ' Every exception here is caught and shown through ShowErrorMessage. If a lookup or cast
        ' fails partway, the fields already written before the failure stay as they are.
        Try

            'ウィンドウ入力モードを参照にした場合ガイドを表示させない。
            If (Me.CurrentInputAreaMode = InputAreaMode.Reference) Then
                ' In reference mode nothing is copied, and this return also skips the Focus call
                ' at the end of the handler.
                Return
            End If

            ' When IsUseShohizei returns false, no guide branch runs and CalcShohizeigaku is not
            ' called; the handler only sets focus on uclTekiyo.
            If IsUseShohizei() Then

                'インボイス特例の選択
                If selectCode.GetType() Is GetType(String) AndAlso selectCode.ToString().StartsWith("+") AndAlso IsNumeric(selectCode) Then
                    ' Each master row is turned into "+" & SeikyuKbn for the comparison, so "+2"
                    ' matches the first row whose SeikyuKbn is "2". When no row matches,
                    ' tokureiInfo is Nothing and no special-case name is set.
                    Dim tokureiInfo = InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(x) ("+" & x.SeikyuKbn) = selectCode.ToString())
                    If tokureiInfo IsNot Nothing Then
                        SetInvoiceTokurei(tokureiInfo.TokureiName)
                    End If
                    uclTekiyo.Focus()
                    ' Returns before the Select Case and CalcShohizeigaku, so a special-case
                    ' choice changes no debit or credit classification and no tax amount.
                    Return
                End If

                ' Select Case True runs only the first Case whose condition is True, so the
                ' identity of the current guide picks the branch. A guide that matches no Case
                ' only leads to the tax recalculation below.
                Select Case True

                    ' The association guide is handled here only when KamokuNaibuID_Shitei is -1.
                    ' With any other value this Case is false, and evaluation moves on to the
                    ' later Case tests.
                    Case (Me.CurrentImplantGuide Is RensoTekiyoGuide AndAlso uclTekiyo.KamokuNaibuID_Shitei = -1)
                        Dim FlgFukugoukanjou As Boolean = False

                        ' KariKashiClick picks the side. True looks the row up with the debit
                        ' account's internal ID and fills the debit controls; False uses the
                        ' credit account's ID and fills the credit controls.
                        If Me.RensoTekiyoGuide.KariKashiClick = True Then
                            ' CInt(selectCode) expects a numeric selection; a non-numeric value
                            ' throws and ends in the catch message.
                            Dim LInfo = New With {.itemKariRow = RensoTekiyoGuide.GetSelectRow(CInt(selectCode), uclTekiyo.KamokuNaibuID_Kari)}

                            If LInfo.itemKariRow Is Nothing Then
                                'データがない
                            Else
                                ' The row is applied only if it carries a taxation or a request
                                ' classification. A row with both null changes nothing on the
                                ' form.
                                If LInfo.itemKariRow.IsKazeiKbnNull = False OrElse LInfo.itemKariRow.IsSeikyuKbnNull = False Then


                                    '借方
                                    'メモ RensoTekiyoGuideの場合は、借方/貸方摘要それぞれのセルに借方/貸方科転生が入っているため値がある場合のみカラからセットする

                                    If LInfo.itemKariRow.IsKazeiKbnNull = False Then
                                        ' The input, tax-rate and taxation classifications are
                                        ' written together, and only when KazeiKbn is present. The
                                        ' tax rate goes through ReplaceZeiritsuKbn before it is
                                        ' stored.
                                        uclKariInputKbn.DBValue = LInfo.itemKariRow.NInputKbn
                                        uclKariZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(LInfo.itemKariRow.NZeiRituKbn)
                                        uclKariKazeiKbn.DBValue = LInfo.itemKariRow.NKazeiKbn
                                    End If
                                    If LInfo.itemKariRow.IsSeikyuKbnNull = False Then
                                        '借方_請求区分
                                        uclKariSeikyuKbn.DBValue = LInfo.itemKariRow.SeikyuKbn
                                        ' If the control's DBValue is still DBNull after the
                                        ' assignment, the request master row with the same
                                        ' ShiwakeSeikyuKbn is looked up and passed with the four
                                        ' debit controls to SeikyuKbnCheckToSet. inrow is Nothing
                                        ' when no master row matches.
                                        If uclKariSeikyuKbn.DBValue Is DBNull.Value Then
                                            Dim inrow = SeikyuDataMaster.FirstOrDefault(Function(x) x.ShiwakeSeikyuKbn = LInfo.itemKariRow.SeikyuKbn)
                                            SeikyuKbnCheckToSet(uclKariInputKbn, uclKariZeiritsuKbn, uclKariKazeiKbn, uclKariSeikyuKbn, inrow)
                                        End If
                                        '借方請求区分の背景色設定
                                        SetSeikyuKbnBackColor(uclKariSeikyuKbn)

                                        '金額欄の入力可不可制御
                                        KingakuAreaControl()
                                        ' When the request-control check for
                                        ' SeikyuControlKbn.Seikyu passes, invoice special-case
                                        ' mode is switched on and ShowGuide redisplays the guide.
                                        ' The flag test means the guide is redisplayed only the
                                        ' first time, not again once the flag is set.
                                        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Seikyu) Then
                                            If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                                Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                                Me.RensoTekiyoGuide.ShowGuide()
                                            End If
                                        End If
                                    End If


                                    If LInfo.itemKariRow.IsKazeiKbnNull = False Then
                                        ' The debit taxation is passed first and the credit
                                        ' taxation second. The credit branches reverse this order,
                                        ' so the side just filled always comes first.
                                        AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKariKazeiKbn.DBValue), NullReplace.NInt(uclKashiKazeiKbn.DBValue))
                                    End If

                                    ' Uses the row's SeikyuKbn and TokureiName. Runs whenever
                                    ' either classification was present, even if only KazeiKbn
                                    ' was.
                                    SetTekiyoTokureiName(LInfo.itemKariRow.SeikyuKbn, LInfo.itemKariRow.TokureiName)

                                    ' Set here but not read afterwards within this handler.
                                    FlgFukugoukanjou = True
                                End If
                            End If
                        Else
                            ' Same steps as the debit branch, but with KamokuNaibuID_Kashi and the
                            ' credit controls. The anonymous member keeps the name itemKariRow
                            ' although it holds the credit-side row.
                            Dim LInfo = New With {.itemKariRow = RensoTekiyoGuide.GetSelectRow(CInt(selectCode), uclTekiyo.KamokuNaibuID_Kashi)}

                            If LInfo.itemKariRow Is Nothing = True Then
                                'データがない
                            Else
                                If LInfo.itemKariRow.IsKazeiKbnNull = False OrElse LInfo.itemKariRow.IsSeikyuKbnNull = False Then

                                    '貸方
                                    'メモ RensoTekiyoGuideの場合は、借方/貸方摘要それぞれのセルに借方/貸方科転生が入っているため値がある場合のみカラからセットする
                                    If LInfo.itemKariRow.IsKazeiKbnNull = False Then
                                        uclKashiInputKbn.DBValue = LInfo.itemKariRow.NInputKbn
                                        uclKashiZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(LInfo.itemKariRow.NZeiRituKbn)
                                        uclKashiKazeiKbn.DBValue = LInfo.itemKariRow.NKazeiKbn
                                    End If

                                    If LInfo.itemKariRow.IsSeikyuKbnNull = False Then
                                        '貸方_請求区分
                                        uclKashiSeikyuKbn.DBValue = LInfo.itemKariRow.SeikyuKbn
                                        ' Same fallback as on the debit side, using the credit
                                        ' controls.
                                        If uclKashiSeikyuKbn.DBValue Is DBNull.Value Then
                                            Dim inrow = SeikyuDataMaster.FirstOrDefault(Function(x) x.ShiwakeSeikyuKbn = LInfo.itemKariRow.SeikyuKbn)
                                            SeikyuKbnCheckToSet(uclKashiInputKbn, uclKashiZeiritsuKbn, uclKashiKazeiKbn, uclKashiSeikyuKbn, inrow)
                                        End If
                                        '貸方請求区分の背景色設定
                                        SetSeikyuKbnBackColor(uclKashiSeikyuKbn)

                                        '金額欄の入力可不可制御
                                        KingakuAreaControl()
                                        ' Same mode switch and guide redisplay as on the debit
                                        ' side.
                                        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Seikyu) Then
                                            If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                                Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                                                Me.RensoTekiyoGuide.ShowGuide()
                                            End If
                                        End If
                                    End If

                                    If LInfo.itemKariRow.IsKazeiKbnNull = False Then
                                        ' The credit taxation goes first here, the mirror of the
                                        ' debit call.
                                        AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))
                                    End If

                                    SetTekiyoTokureiName(LInfo.itemKariRow.SeikyuKbn, LInfo.itemKariRow.TokureiName)

                                    FlgFukugoukanjou = True
                                End If
                            End If

                        End If

                    ' For the key summary guide, the row's own KariKashiKbn decides the side, not
                    ' KariKashiClick and not the account IDs.
                    Case (Me.CurrentImplantGuide Is KeyTekiyoGuide)

                        ' The row is found by CInt(selectCode) through GetSelectRow_Meisai, so a
                        ' non-numeric selection throws into the catch block.
                        Dim LInfo = New With {.itemTekiyoRow = KeyTekiyoGuide.GetSelectRow_Meisai(CInt(selectCode))}

                        Dim FlgFukugoukanjou As Boolean = False

                        If LInfo.itemTekiyoRow Is Nothing = True Then
                            '処理なし
                        Else

                            ' KariKashiKbn "0" fills the debit controls and "1" fills the credit
                            ' controls. Any other value fills neither side, though the
                            ' special-case name below may still be set.
                            If LInfo.itemTekiyoRow.KariKashiKbn.Equals("0") Then
                                If LInfo.itemTekiyoRow.IsKazeiKbnNull = False OrElse LInfo.itemTekiyoRow.IsSeikyuKbnNull = False Then
                                    'メモ KeyTekiyoGuideの場合は、借方/貸方摘要それぞれのセルに借方科目として登録されているため常に借方側にセットする


                                    If LInfo.itemTekiyoRow.IsKazeiKbnNull = False Then
                                        '常に借方側へ
                                        uclKariInputKbn.DBValue = LInfo.itemTekiyoRow.NInputKbn
                                        ' Tax rate is normalised with ReplaceZeiritsuKbn, as in
                                        ' the other branches.
                                        uclKariZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(LInfo.itemTekiyoRow.NZeiRituKbn)
                                        uclKariKazeiKbn.DBValue = LInfo.itemTekiyoRow.NKazeiKbn
                                    End If

                                    If LInfo.itemTekiyoRow.IsSeikyuKbnNull = False Then
                                        '借方_請求区分
                                        uclKariSeikyuKbn.DBValue = LInfo.itemTekiyoRow.SeikyuKbn
                                        If uclKariSeikyuKbn.DBValue Is DBNull.Value Then
                                            Dim inrow = SeikyuDataMaster.FirstOrDefault(Function(x) x.ShiwakeSeikyuKbn = LInfo.itemTekiyoRow.SeikyuKbn)
                                            SeikyuKbnCheckToSet(uclKariInputKbn, uclKariZeiritsuKbn, uclKariKazeiKbn, uclKariSeikyuKbn, inrow)
                                        End If
                                        '借方請求区分の背景色設定
                                        SetSeikyuKbnBackColor(uclKariSeikyuKbn)

                                        '金額欄の入力可不可制御
                                        KingakuAreaControl()
                                        ' Unlike the association branch, this sets
                                        ' IsInvoiceTokurei on RensoTekiyoGuide without calling
                                        ' ShowGuide.
                                        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Seikyu) Then
                                            If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                                Me.RensoTekiyoGuide.IsInvoiceTokurei = True

                                            End If
                                        End If
                                    End If


                                    If LInfo.itemTekiyoRow.IsKazeiKbnNull = False Then
                                        AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKariKazeiKbn.DBValue), NullReplace.NInt(uclKashiKazeiKbn.DBValue))
                                    End If

                                    FlgFukugoukanjou = True
                                End If
                            ElseIf LInfo.itemTekiyoRow.KariKashiKbn.Equals("1") Then

                                If LInfo.itemTekiyoRow.IsKazeiKbnNull = False OrElse LInfo.itemTekiyoRow.IsSeikyuKbnNull = False Then

                                    'メモ KeyTekiyoGuideの場合は、借方/貸方摘要それぞれのセルに貸方科目として登録されているため常に貸方側にセットする

                                    If LInfo.itemTekiyoRow.IsKazeiKbnNull = False Then
                                        '常に貸方側へ
                                        uclKashiInputKbn.DBValue = LInfo.itemTekiyoRow.NInputKbn
                                        ' Credit-side copy of the same three classifications.
                                        uclKashiZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(LInfo.itemTekiyoRow.NZeiRituKbn)
                                        uclKashiKazeiKbn.DBValue = LInfo.itemTekiyoRow.NKazeiKbn
                                    End If

                                    If LInfo.itemTekiyoRow.IsSeikyuKbnNull = False Then
                                        '貸方_請求区分
                                        uclKashiSeikyuKbn.DBValue = LInfo.itemTekiyoRow.SeikyuKbn
                                        If uclKashiSeikyuKbn.DBValue Is DBNull.Value Then
                                            Dim inrow = SeikyuDataMaster.FirstOrDefault(Function(x) x.ShiwakeSeikyuKbn = LInfo.itemTekiyoRow.SeikyuKbn)
                                            SeikyuKbnCheckToSet(uclKashiInputKbn, uclKashiZeiritsuKbn, uclKashiKazeiKbn, uclKashiSeikyuKbn, inrow)
                                        End If
                                        '貸方請求区分の背景色設定
                                        SetSeikyuKbnBackColor(uclKashiSeikyuKbn)

                                        '金額欄の入力可不可制御
                                        KingakuAreaControl()
                                        ' As on the debit side, only the flag is set; no guide is
                                        ' shown.
                                        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Seikyu) Then
                                            If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                                Me.RensoTekiyoGuide.IsInvoiceTokurei = True

                                            End If
                                        End If
                                    End If


                                    If LInfo.itemTekiyoRow.IsKazeiKbnNull = False Then
                                        AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))
                                    End If

                                    FlgFukugoukanjou = True
                                End If
                            End If

                            ' The special-case name is set after the side is chosen, so it applies
                            ' for any KariKashiKbn as long as one classification is present.
                            If LInfo.itemTekiyoRow.IsKazeiKbnNull = False OrElse LInfo.itemTekiyoRow.IsSeikyuKbnNull = False Then
                                SetTekiyoTokureiName(LInfo.itemTekiyoRow.SeikyuKbn, LInfo.itemTekiyoRow.TokureiName)
                            End If
                        End If
                    ' The code summary guide follows the same flow as the key guide. The
                    ' difference is that the row is looked up by the selection as a string, so no
                    ' integer conversion can fail.
                    Case (Me.CurrentImplantGuide Is CodeTekiyoGuide)

                        Dim LInfo = New With {.itemTekiyoRow = CodeTekiyoGuide.GetSelectRow(selectCode.ToString)}

                        Dim FlgFukugoukanjou As Boolean = False

                        ' Nothing here means no matching row, and the form is left unchanged apart
                        ' from the tax recalculation.
                        If LInfo.itemTekiyoRow Is Nothing = True Then
                            '未選択
                        Else

                            ' "0" means debit, "1" means credit, and other values fill neither
                            ' side.
                            If LInfo.itemTekiyoRow.KariKashiKbn.Equals("0") Then
                                If LInfo.itemTekiyoRow.IsKazeiKbnNull = False OrElse LInfo.itemTekiyoRow.IsSeikyuKbnNull = False Then
                                    'メモ CodeTekiyoGuideの場合は、借方/貸方摘要関係なく常に借方側にセットする

                                    If LInfo.itemTekiyoRow.IsKazeiKbnNull = False Then
                                        '常に借方側へ
                                        uclKariInputKbn.DBValue = LInfo.itemTekiyoRow.NInputKbn
                                        uclKariZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(LInfo.itemTekiyoRow.NZeiRituKbn)
                                        uclKariKazeiKbn.DBValue = LInfo.itemTekiyoRow.NKazeiKbn
                                    End If

                                    If LInfo.itemTekiyoRow.IsSeikyuKbnNull = False Then
                                        '借方_請求区分
                                        uclKariSeikyuKbn.DBValue = LInfo.itemTekiyoRow.SeikyuKbn
                                        If uclKariSeikyuKbn.DBValue Is DBNull.Value Then
                                            Dim inrow = SeikyuDataMaster.FirstOrDefault(Function(x) x.ShiwakeSeikyuKbn = LInfo.itemTekiyoRow.SeikyuKbn)
                                            SeikyuKbnCheckToSet(uclKariInputKbn, uclKariZeiritsuKbn, uclKariKazeiKbn, uclKariSeikyuKbn, inrow)
                                        End If
                                        '借方請求区分の背景色設定
                                        SetSeikyuKbnBackColor(uclKariSeikyuKbn)

                                        '金額欄の入力可不可制御
                                        KingakuAreaControl()
                                        ' Sets the invoice special-case flag on RensoTekiyoGuide
                                        ' without redisplaying that guide.
                                        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Seikyu) Then
                                            If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                                Me.RensoTekiyoGuide.IsInvoiceTokurei = True

                                            End If
                                        End If

                                    End If

                                    If LInfo.itemTekiyoRow.IsKazeiKbnNull = False Then
                                        AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKariKazeiKbn.DBValue), NullReplace.NInt(uclKashiKazeiKbn.DBValue))
                                    End If

                                    FlgFukugoukanjou = True
                                End If

                            ElseIf LInfo.itemTekiyoRow.KariKashiKbn.Equals("1") Then

                                If LInfo.itemTekiyoRow.IsKazeiKbnNull = False OrElse LInfo.itemTekiyoRow.IsSeikyuKbnNull = False Then


                                    If LInfo.itemTekiyoRow.IsKazeiKbnNull = False Then
                                        '常に貸方側へ
                                        uclKashiInputKbn.DBValue = LInfo.itemTekiyoRow.NInputKbn
                                        uclKashiZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(LInfo.itemTekiyoRow.NZeiRituKbn)
                                        uclKashiKazeiKbn.DBValue = LInfo.itemTekiyoRow.NKazeiKbn
                                    End If


                                    If LInfo.itemTekiyoRow.IsSeikyuKbnNull = False Then
                                        '貸方_請求区分
                                        uclKashiSeikyuKbn.DBValue = LInfo.itemTekiyoRow.SeikyuKbn
                                        If uclKashiSeikyuKbn.DBValue Is DBNull.Value Then
                                            Dim inrow = SeikyuDataMaster.FirstOrDefault(Function(x) x.ShiwakeSeikyuKbn = LInfo.itemTekiyoRow.SeikyuKbn)
                                            SeikyuKbnCheckToSet(uclKashiInputKbn, uclKashiZeiritsuKbn, uclKashiKazeiKbn, uclKashiSeikyuKbn, inrow)
                                        End If
                                        '貸方請求区分の背景色設定
                                        SetSeikyuKbnBackColor(uclKashiSeikyuKbn)

                                        '金額欄の入力可不可制御
                                        KingakuAreaControl()
                                        ' Same flag-only handling as on the debit side.
                                        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Seikyu) Then
                                            If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                                                Me.RensoTekiyoGuide.IsInvoiceTokurei = True

                                            End If
                                        End If

                                    End If


                                    If LInfo.itemTekiyoRow.IsKazeiKbnNull = False Then
                                        AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))
                                    End If

                                    FlgFukugoukanjou = True
                                End If
                            End If

                            ' Applied regardless of side whenever either classification is
                            ' present.
                            If LInfo.itemTekiyoRow.IsKazeiKbnNull = False OrElse LInfo.itemTekiyoRow.IsSeikyuKbnNull = False Then
                                SetTekiyoTokureiName(LInfo.itemTekiyoRow.SeikyuKbn, LInfo.itemTekiyoRow.TokureiName)
                            End If
                        End If

                    ' The client guide branch only checks invoice registration; it does not write
                    ' any classification field directly.
                    Case (Me.CurrentImplantGuide Is TorihikisakiGuide)
                        'インボイス対応に向けた取引先からの埋め込み処理追加
                        Dim kariInvoiceFlg As Boolean = If(Me.uclKariKazeiKbn.GetSelectRow Is Nothing OrElse Me.uclKariKazeiKbn.GetSelectRow.SeikyuYukoKbn <> "1", 0, 1)
                        Dim kashiInvoiceFlg As Boolean = If(Me.uclKashiKazeiKbn.GetSelectRow Is Nothing OrElse Me.uclKashiKazeiKbn.GetSelectRow.SeikyuYukoKbn <> "1", 0, 1)
                        ' Parsed as kariInvoiceFlg OrElse (kashiInvoiceFlg = True), so the check
                        ' runs when either side is relevant.
                        If kariInvoiceFlg OrElse kashiInvoiceFlg = True Then
                            ' No client row for the selection means the invoice check is skipped.
                            Dim torihikisakiMaster As CmmTorihikisakiData.M_CmmTorihikisakiRow = TorihikisakiGuide.GetSelectRow(selectCode.ToString)
                            If torihikisakiMaster IsNot Nothing Then
                                ' The client's invoice number is checked by CheckWebInvoiceNumber
                                ' against the form's ValidDate. The result, both side flags and
                                ' the client row are then passed to CheckShiwakeInvoice.
                                Dim invoiceResult = CheckWebInvoiceNumber(torihikisakiMaster.InvoiceNumber, Me.ValidDate)
                                CheckShiwakeInvoice(torihikisakiMaster.InvoiceNumber, kariInvoiceFlg, kashiInvoiceFlg, torihikisakiMaster, invoiceResult)
                            End If
                        End If
                End Select

                ' Runs after every branch, including one that found no row or a guide that matched
                ' no Case.
                Me.CalcShohizeigaku()
            End If


            ' Focus goes back to the summary control so input continues there after a guide
            ' choice.
            uclTekiyo.Focus()
        Catch ex As Exception
            ShowErrorMessage("摘要で埋め込みガイドを選択した時に例外が発生しました", ex)
        End Try


    End Sub

    ''' <summary>
    ''' 摘要ガイドボタンを押したとき、摘要ガイドの表示モードにより検索画面がひらいていない場合に
    ''' 検索画面を開く
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_TekiyoGuideOpened() _
    Handles uclTekiyo.TekiyoGuideOpened
        ' GetGuideDispKbn returning False means the guide is not shown. In that case the F2 and F3
        ' captions are cleared, and SF9 is cleared only when the active control is a
        ' ZaiFwSwTekiyoTextEditor.
        Try

            '摘要ガイドを表示しない場合の処理
            If Me.GetGuideDispKbn(uclTekiyo) = False Then
                Me.SetFunction(FunctionType.F2Key, "")
                Me.SetFunction(FunctionType.F3Key, "")
                If TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor Then
                    Me.SetFunction(FunctionType.SF9Key, "")
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage("摘要埋め込みガイドが表示された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 摘要から取引先情報の絞込条件指定を開いたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_OppenTorihikisakiFilter() _
    Handles uclTekiyo.OppenTorihikisakiFilter
        Try
            ' The filter opens with the kamoku type worked out from the selected debit and credit
            ' account rows.
            Me.TorihisakiFilterOpen(Me.GetTorihikisakiKamokuType(uclKariKamokuCode.GetSelectRow, uclKashiKamokuCode.GetSelectRow))
        Catch ex As Exception
            ShowErrorMessage("取引先情報絞込条件指定の処理で例外が発生しました", ex)
        End Try
    End Sub
#End Region

#Region "拡張摘要"

    ''' <summary>
    ''' 拡張摘要でリターンキーを押下された場合は、フォーカスを移動
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKakuchoTekiyo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtKakuchoTekiyo.GotFocus
        Try

            ' Clears the flags left by an earlier KeyExit, so a forward move ends at this control
            ' instead of carrying on.
            If isForwardTabMove = True Then
                isForwardTabMove = False
                isForwardTabMoveByEnter = False
            End If

        Catch ex As Exception
            ShowErrorMessage("拡張摘要にフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 拡張摘要からフォーカスが外れるのはタブキーのみ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub txtKakuchoTekiyo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
    Handles txtKakuchoTekiyo.KeyExit
        Try
            ' Enter sets both flags, Tab sets only isForwardTabMove, and other exit keys leave
            ' them as they are. The GotFocus handler of the next control reads them.
            If e.Key = ExitKeys.Enter Then
                isForwardTabMove = True
                isForwardTabMoveByEnter = True
            ElseIf e.Key = ExitKeys.Tab Then
                isForwardTabMove = True
            End If

        Catch ex As Exception
            ShowErrorMessage("拡張摘要からキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub

#End Region

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' lblAdditionalInfoInputダブルクリックイベント(画像表示)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub lblAdditionalInfoInput_DoubleClick(sender As Object, e As EventArgs) _
         Handles lblAdditionalInfoInput.DoubleClick

        Try
            ' No image is shown until a current journal voucher exists; its SerialNumber is passed
            ' to choose the image.
            If CurrentShiwakeDenpyo IsNot Nothing Then
                ShowReciptImage(CurrentShiwakeDenpyo.SerialNumber, Me.lblAdditionalInfoInput)
            End If
        Catch ex As Exception
            ShowErrorMessage("付加情報のダブルクリック時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 付箋紙にフォーカスする時にF5ボタンを使用不能にする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFusen_Enter(sender As Object, e As System.EventArgs) _
        Handles uclFusen.Enter

        Try
            ' sender is the sticky-note control, and SetFunctionSF5Key sets the SF5 key according
            ' to it.
            SetFunctionSF5Key(sender)
        Catch ex As Exception
            ShowErrorMessage("付箋紙にフォーカスする時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 付箋紙にフォーカスした時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFusen_GotFocus(sender As Object, e As EventArgs) _
        Handles uclFusen.GotFocus

        Try
            ' Focusing the sticky note switches the embedded guide area off.
            ChangeImplantGuideArea(False)

            ' With input setting "2" and a forward move in progress, focus passes straight to the
            ' next tab-stop control (forward, nested, wrapping). The flags stay set, so the next
            ' control's handler sees the move too.
            If GetInputSettei(sender).Equals("2") AndAlso isForwardTabMove = True Then
                Me.SelectNextControl(sender, True, True, True, True)
            Else
                ' Otherwise the forward move ends here and both flags are reset.
                If isForwardTabMove = True Then
                    isForwardTabMove = False
                    isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage("付箋紙にフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

#End Region

End Class
