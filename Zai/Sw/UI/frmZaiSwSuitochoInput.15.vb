' Handles confirming, checking and deleting entries from this form's input area, working on
' CurrentShiwakeDenpyo rows of ChoboInfoDs.C_ZaiChoboInfo and their matching tannitsu rows.
' AddAffirmation and EditAffirmation both recompute the tax amount with CalcShohizeigaku before
' running IsValidInputDenpyo, so the checks see the current tax. IsValidInputDenpyo stops at the
' first failing field: it marks that field as an error, shows a message, focuses it and returns
' False. EditAffirmation uses IsInputAreaModifiedState to decide whether to write an update at
' all. DeleteShiwakeDenpyo marks a tannitsu row deleted, copies its delete fields onto the
' matching chobo row, and then calls CallEntryTempTannitsuInfoEditData.
Imports Jalnorex.Ixvorio.Framework.Utility
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region " メンバー変数 "

#End Region

    ''' <summary>
    ''' Returns Added when there is no current row. It returns UnChange when every compared field
    ''' matches, ModifiedFunsenOnly when only the four Fusen fields differ, and Modified in every
    ''' other case.
    ''' </summary>
    Private Function IsInputAreaModifiedState() As ModifiedStateType
        If (CurrentShiwakeDenpyo Is Nothing) Then
            Return ModifiedStateType.Added
        End If
        Dim oldDr As CZaiChoboInfoData.C_ZaiChoboInfoRow = CurrentShiwakeDenpyo

        ' NewC_ZaiChoboInfoRow gives a detached row that is not added to the table, so building
        ' the comparison copy leaves the data set unchanged.
        Dim newDr As CZaiChoboInfoData.C_ZaiChoboInfoRow = ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.NewC_ZaiChoboInfoRow()
        ' Copying every column first means fields that GetInputAreaChoboDenpyo does not set stay
        ' equal to the old row and never count as changes.
        newDr.ItemArray = oldDr.ItemArray
        newDr = GetInputAreaChoboDenpyo(newDr, False) '入力値の反映された伝票

        If newDr.DeleteKbn = oldDr.DeleteKbn AndAlso
        newDr.KessanKbn = oldDr.KessanKbn AndAlso
               newDr.NaibuTorihikiKbn = oldDr.NaibuTorihikiKbn AndAlso
               newDr.DenpyoNumber = oldDr.DenpyoNumber AndAlso
               newDr.DenpyoDate = oldDr.DenpyoDate AndAlso
               newDr.ChoboInputKbn = oldDr.ChoboInputKbn AndAlso
               newDr.ChoboZeiritsuKbn = oldDr.ChoboZeiritsuKbn AndAlso
               newDr.ChoboKazeiKbn = oldDr.ChoboKazeiKbn AndAlso
               newDr.ChoboSeikyuKbn = oldDr.ChoboSeikyuKbn AndAlso
               newDr.AiteKamokuNaibuID = oldDr.AiteKamokuNaibuID AndAlso
               newDr.AiteHojoNaibuID = oldDr.AiteHojoNaibuID AndAlso
               newDr.AiteBumonNaibuID = oldDr.AiteBumonNaibuID AndAlso
               newDr.AiteInputKbn = oldDr.AiteInputKbn AndAlso
               newDr.AiteZeiritsuKbn = oldDr.AiteZeiritsuKbn AndAlso
               newDr.AiteKazeiKbn = oldDr.AiteKazeiKbn AndAlso
               newDr.AiteSeikyuKbn = oldDr.AiteSeikyuKbn AndAlso
               newDr.Tekiyo = oldDr.Tekiyo AndAlso
               newDr.KakuninMarkNaibuID = oldDr.KakuninMarkNaibuID AndAlso
               newDr.NNyukinKingaku.Equals(oldDr.NNyukinKingaku) AndAlso
               newDr.NShukkinKingaku.Equals(oldDr.NShukkinKingaku) AndAlso
               newDr.NShohizeiKingaku.Equals(oldDr.NShohizeiKingaku) AndAlso
               newDr.TokureiName.Equals(oldDr.TokureiName) Then
            ' When IsZeigakuOverWrite differs, this block is skipped and the result falls through
            ' to Modified, even if the Fusen fields match.
            If (newDr.IsZeigakuOverWrite.Equals(oldDr.IsZeigakuOverWrite)) Then
                If (newDr.FusenDeleteKbn = oldDr.FusenDeleteKbn AndAlso
                newDr.FusenColorKbn = oldDr.FusenColorKbn AndAlso
                newDr.FusenTitle = oldDr.FusenTitle AndAlso
                newDr.FusenText = oldDr.FusenText) Then
                    Return ModifiedStateType.UnChange
                Else
                    Return ModifiedStateType.ModifiedFunsenOnly
                End If

            End If

        End If

        Return ModifiedStateType.Modified
    End Function

    ''' <summary>
    ''' Checks run in a fixed order: number, month, day, date state, account, shokuchi pair, hojo,
    ''' bumon/project, tax classes, amount, tax sign, invoice tokurei, then the project warning.
    ''' Most failure branches release fixed-item mode when FixKomokuKbn is set before marking the
    ''' field, showing the message and focusing it.
    ''' </summary>
    Private Function IsValidInputDenpyo() As Boolean

        Dim targetDate As DateTime?

        '明細エリアクリア
        ClearErrorInputArea(False)

        '削除伝票の場合
        If (CurrentShiwakeDenpyo IsNot Nothing) Then
            ' A row already marked deleted returns True at once, so none of the field checks below
            ' apply to it.
            If (CurrentShiwakeDenpyo.DeleteKbn) Then
                Return True
            End If
        End If

        '伝票番号チェック

        If (txtDenpyoNumber.Value Is Nothing OrElse txtDenpyoNumber.CalculateValue.Equals(0)) Then
            ' A blank number and a number that evaluates to 0 are rejected the same way.
            If (FixKomokuKbn) Then
                ReleaseFixKomoku()
            End If
            txtDenpyoNumber.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_DenpyoNumberZero")
            txtDenpyoNumber.Focus()
            Return False
        End If

        '月のチェック
        '1月～13月のいずれか以外の場合
        If (txtDenpyoDateMonth.CalculateValue < 1 OrElse 13 < txtDenpyoDateMonth.CalculateValue) Then
            ' The month box accepts 1 to 13, so 13 passes while 0 or 14 fails.
            If (FixKomokuKbn) Then
                ReleaseFixKomoku()
            End If
            txtDenpyoDateMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            txtDenpyoDateMonth.Focus()
            Return False
        End If

        '日付チェック

        If (txtDenpyoDateDay.DBValue Is DBNull.Value) Then
            ' Only a blank day is caught here; whether the full date is valid is left to
            ' CheckDenpyoDate below.
            If (FixKomokuKbn) Then
                ReleaseFixKomoku()
            End If

            txtDenpyoDateDay.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_Date")
            txtDenpyoDateDay.Focus()
            Return False
        End If

        ' All four date errors put the error mark and focus on the month box, including InValid.
        ' Any other result lets validation go on.
        Select Case CheckDenpyoDate()
            Case DenpyoDateErr.OutRange
                If (FixKomokuKbn) Then
                    ReleaseFixKomoku()
                End If

                txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_SyoriTsukiHanni")
                txtDenpyoDateMonth.Focus()
                Return False

            Case DenpyoDateErr.InValid
                If (FixKomokuKbn) Then
                    ReleaseFixKomoku()
                End If

                txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date")
                txtDenpyoDateMonth.Focus()
                Return False

            Case DenpyoDateErr.IsKakuteiTsuki
                If (FixKomokuKbn) Then
                    ReleaseFixKomoku()
                End If

                txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeKakuteiTsuki")
                txtDenpyoDateMonth.Focus()
                Return False

            Case DenpyoDateErr.UsedOtherUser
                If (FixKomokuKbn) Then
                    ReleaseFixKomoku()
                End If

                txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsukiEdit")
                txtDenpyoDateMonth.Focus()
                Return False
        End Select

        '相手科目チェック
        '科目が存在しない場合
        If (uclAitekataKamokuCode.GetKamokuNaibuID().Equals(-1)) Then

            ' A result of -1 from the code controls means no matching entry was found; the hojo
            ' and bumon checks below use the same value.
            If (FixKomokuKbn) Then
                ReleaseFixKomoku()
            End If
            uclAitekataKamokuCode.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode")
            uclAitekataKamokuCode.Focus()
            Return False
        End If


        '科目チェック
        '相手科目と科目の両方が諸口科目の場合
        If (uclAitekataKamokuCode.GetKamokuNaibuID().Equals(ShokutiKamokuNaibuID)) Then

            ' Rejected only when both the counter account and the account equal
            ' ShokutiKamokuNaibuID; one shokuchi side alone passes.
            If (uclKamokuCode.GetKamokuNaibuID().Equals(ShokutiKamokuNaibuID)) Then
                If (FixKomokuKbn) Then
                    ReleaseFixKomoku()
                End If
                uclAitekataKamokuCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_KariKashiShokuchiKanjo")
                uclAitekataKamokuCode.Focus()
                Return False

            End If
        End If

        '補助科目チェック
        '補助科目が存在しない場合
        Dim kmkData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclAitekataKamokuCode.GetSelectRow()

        ' kmkData is the selected counter-account row. Its HojoShiyoKbn, BumonShiyoKbn and
        ' ProjectShiyoKbn decide whether the hojo and bumon boxes are required.
        If (kmkData.HojoShiyoKbn) Then

            If (uclAitekataHojoCode.GetHojoNaibuID().Equals(-1)) Then

                If (FixKomokuKbn) Then
                    ReleaseFixKomoku()
                End If
                uclAitekataHojoCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_HojoCode")
                uclAitekataHojoCode.Focus()
                uclAitekataHojoCode.SelectAll()
                Return False
            End If

        End If

        '相手側部門が入力されていない場合
        If (uclAitekataBumonCode.GetBumonNaibuID() = -1) Then
            ' One bumon box serves both cases. It is required when bumon is in use and the account
            ' uses bumon, or when projects are in use and the account uses projects.
            If (IsUseBumon() AndAlso kmkData.BumonShiyoKbn) OrElse (IsUseProject() AndAlso kmkData.ProjectShiyoKbn) Then
                If (FixKomokuKbn) Then
                    ReleaseFixKomoku()
                End If
                uclAitekataBumonCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_BumonProjectCode")
                uclAitekataBumonCode.Focus()
                uclAitekataBumonCode.SelectAll()
                Return False
            End If
        End If

        ' The tax-class checks below, and the over-limit amount check further down, run only when
        ' IsUseShohizei returns True.
        Dim isShohizei As Boolean = IsUseShohizei(targetDate)
        If isShohizei Then
            ' Each returned code maps to the control that gets the error: 11 and 21 go to the
            ' kazei class, 1, 12 and 22 to the input class, 2, 13 and 23 to the zeiritsu class,
            ' and 14 and 24 to the seikyu class. Any other code passes.
            Select Case CallKazeiKbnErrCheckLogic(False)
                Case 11, 21
                    If (FixKomokuKbn) Then
                        ReleaseFixKomoku()
                    End If
                    uclAitekataKazeiKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiKazeiKbn")
                    uclAitekataKazeiKbn.Focus()
                    uclAitekataKazeiKbn.SelectAll()
                    Return False
                Case 1, 12, 22
                    If (FixKomokuKbn) Then
                        ReleaseFixKomoku()
                    End If
                    uclAitekataInputKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiInputKbn")
                    uclAitekataInputKbn.Focus()
                    Return False
                Case 2, 13, 23
                    If (FixKomokuKbn) Then
                        ReleaseFixKomoku()
                    End If
                    uclAitekataZeiritsuKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiZeirituKbn")
                    uclAitekataZeiritsuKbn.Focus()
                    Return False
                Case 14, 24
                    If (FixKomokuKbn) Then
                        ReleaseFixKomoku()
                    End If
                    uclAitekataSeikyuKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiSeikyuKbn")
                    uclAitekataSeikyuKbn.Focus()
                    Return False
            End Select
        End If


        '金額チェック

        'エラーメッセージIDの格納先
        Dim errMsgID As String = String.Empty
        ' msgArg1 and msgArg2 stay empty unless the invoice over-limit error below sets them.
        Dim msgArg1 As String = String.Empty
        Dim msgArg2 As String = String.Empty

        '金額チェック
        '入力金額が０円、かつ、入力金額取扱区分が「入力金額０円を禁止する」の場合
        '入力金額が０円、かつ、入力金額取扱区分が「入力金額０円を許可する」の場合
        '入力金額が０円未満、かつ、入力金額取扱区分が「入力金額マイナスを禁止する」の場合


        '入力金額取得
        Dim kingakuTargetCnt As Framework.UI.JalnorexNumericEditor

        ' When both amount boxes are blank, the message depends on ShiwakeKingakuZeroInputKbn, and
        ' the box to mark follows nyuShukkinKbn.
        If (txtNyukingaku.Value Is Nothing AndAlso txtShukkingaku.Value Is Nothing) Then
            '入出金額が同時に未入力の場合

            If ShiwakeKingakuZeroInputKbn = False Then
                errMsgID = "Zai_Err_DenpyoKingakuZero"
            Else
                errMsgID = "Zai_Err_KingakuBlank"
            End If

            kingakuTargetCnt = If((nyuShukkinKbn = NyuShukkinType.Nyukin), txtNyukingaku, txtShukkingaku)

        Else
            ' txtNyukingaku is used only when it alone is filled. When txtShukkingaku is filled,
            ' including when both are filled, txtShukkingaku is used.
            If (txtNyukingaku.Value IsNot Nothing AndAlso txtShukkingaku.Value Is Nothing) Then
                kingakuTargetCnt = txtNyukingaku
            Else
                kingakuTargetCnt = txtShukkingaku
            End If

            ' A zero amount fails when ShiwakeKingakuZeroInputKbn is False, and a negative amount
            ' fails when ShiwakeKingakuMinusInputKbn is False. The message for negatives comes
            ' from ZaiFwUIUtil.
            If (ShiwakeKingakuZeroInputKbn = False AndAlso kingakuTargetCnt.CalculateValue = 0) Then
                errMsgID = "Zai_Err_DenpyoKingakuZero"
            ElseIf (ShiwakeKingakuMinusInputKbn = False AndAlso kingakuTargetCnt.CalculateValue < 0) Then
                errMsgID = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(Me.UserContext)
            End If
        End If

        If errMsgID.Equals(String.Empty) Then

            ' Runs only when no amount error was found above. For example, 100,000,001 with a
            ' seikyu row whose ControlKbn is "2" and Remarks is "50" fails, while Remarks "80" or
            ' an amount of exactly 100,000,000 passes.
            If (isShohizei AndAlso kingakuTargetCnt.CalculateValue > 100000000) Then
                Dim zeiKbnData As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(o) o.NaibuID = uclAitekataSeikyuKbn.GetSeikyuKbnNaibuID())
                If zeiKbnData IsNot Nothing Then
                    Dim kubun1 = zeiKbnData.ControlKbn
                    Dim kubun2 = zeiKbnData.Remarks

                    '請求区分の制御区分が「2」「3」かつ備考が「80」以外の場合、金額超過
                    If (kubun1 = "2" OrElse kubun1 = "3") Then
                        If (kubun2 <> "80") Then
                            errMsgID = "Zai_Err_InvoiceShiireKojoOver"
                            msgArg1 = "Total"
                            msgArg2 = String.Empty
                        End If
                    End If

                End If
            End If

        End If

        ' All amount errors leave through this one branch, so they share the same release, mark
        ' and focus steps.
        If Not errMsgID.Equals(String.Empty) Then
            If (FixKomokuKbn) Then
                ReleaseFixKomoku()
            End If

            kingakuTargetCnt.SetError()
            UIUtil.ShowMessage(UserContext, errMsgID, msgArg1, msgArg2)
            kingakuTargetCnt.Focus()
            Return False
        End If

        '消費税額の符号チェック
        If (kingakuTargetCnt IsNot Nothing) Then
            Dim errType As String = String.Empty
            '金額が正、かつ、消費税額が負の場合、金額が負、かつ、消費税額が正の場合
            If (kingakuTargetCnt.CalculateValue > 0 AndAlso txtShohizeigaku.CalculateValue < 0) OrElse
                (kingakuTargetCnt.CalculateValue < 0 AndAlso txtShohizeigaku.CalculateValue > 0) Then
                errType = "Zai_Err_ShohizeigakuSignMismatch"

                '金額が零で消費税額が零以外の場合
            ElseIf (ShiwakeKingakuZeroInputKbn AndAlso kingakuTargetCnt.CalculateValue = 0 AndAlso txtShohizeigaku.CalculateValue <> 0) Then
                errType = "Zai_Err_ShohizeigakuOver"

                '消費税額の絶対値が、金額の絶対値より大きい場合
            ElseIf (Math.Abs(kingakuTargetCnt.CalculateValue) < Math.Abs(txtShohizeigaku.CalculateValue)) Then
                errType = "Zai_Err_ShohizeigakuOver"
            End If

            If (errType <> String.Empty) Then
                txtShohizeigaku.SetError()
                UIUtil.ShowMessage(UserContext, errType)
                txtShohizeigaku.Focus()
                Return False
            End If
        End If

        'インボイス処理
        If (CheckSeikyuKbnControlKbn(frmZaiFwShiwakeInputBase.SeikyuControlKbn.Tokurei)) Then
            ' With an empty extended summary, the user is asked to confirm. Any answer other than
            ' Yes moves focus to uclTekiyo, and Exit Function returns the Boolean default, False.
            ' Yes continues to the project check.
            If (txtKakuchoTekiyo.Text = String.Empty) Then
                If (UIUtil.ShowMessage(UserContext, "Zai_Con_InvoiceTokureiNoSet") <> DialogResult.Yes) Then
                    'フォーカスを相手側摘要欄に設定し、処理を終了する
                    uclTekiyo.Focus()
                    Exit Function
                End If
            Else
                'チェック区分取得
                Dim invTokuInfoRow As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow = InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(o) o.Tokureibango Like txtKakuchoTekiyo.Text)
                ' When no row matches, or the CheckType is not "1", no 30,000 check is made.
                If (invTokuInfoRow IsNot Nothing) Then
                    Dim checkKbn = invTokuInfoRow.CheckType
                    Dim zeroKbn As Boolean
                    Select Case checkKbn
                        ' Check type "1" makes zeroKbn True when either input code is "1". A
                        ' DBNull choboInputKbn counts as "0".
                        Case "1"
                            'ゼロチェック必要区分判定

                            Dim kariKashiKbn As Integer
                            If ((Not uclAitekataInputKbn.DBValue.Equals("1")) AndAlso (Not If(choboInputKbn Is DBNull.Value, "0", choboInputKbn).Equals("1"))) Then
                                kariKashiKbn = 0
                            Else
                                kariKashiKbn = 1
                            End If
                            zeroKbn = (kariKashiKbn <> 0)


                            ' When zeroKbn is True, amount plus tax is compared with 30,000.
                            ' For example, 28,000 + 2,800 = 30,800 asks for confirmation.
                            ' Otherwise, or when the Zero control code is on, the amount alone is
                            ' compared, so 28,000 passes.
                            If ((CheckSeikyuKbnControlKbn(frmZaiFwShiwakeInputBase.SeikyuControlKbn.Zero) OrElse zeroKbn = False) AndAlso
                                kingakuTargetCnt.CalculateValue >= 30000) OrElse
                                (zeroKbn AndAlso kingakuTargetCnt.CalculateValue + txtShohizeigaku.CalculateValue >= 30000) Then
                                '「このインボイス対応特例の取引または返還インボイスは、３万円以上です。」
                                If (UIUtil.ShowMessage(UserContext, "Zai_Con_InvoiceTokurei3ManOver") <> DialogResult.No) Then
                                    ' Any answer other than No ends validation with False and
                                    ' focuses the amount box. Only No lets the entry go on.
                                    kingakuTargetCnt.Focus()
                                    Exit Function
                                End If
                            End If
                    End Select
                End If
            End If
        End If

        ' This warning is shown only when project management is on and the counter account equals
        ' MiseiKojiShisyutsukinNaibuID. The account's HyojiName is placed into the resource text,
        ' and any answer other than Yes rejects the entry.
        If (IsProjectMiseiKojiShisyutsukinUseCheck) Then
            If (BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso uclAitekataKamokuCode.GetKamokuNaibuID() = MiseiKojiShisyutsukinNaibuID) Then
                If (UIUtil.ShowWarningMessage2(Me.UserContext, (String.Format(My.Resources.frmZaiSwProjectMiseiKojiShisyutsukinUse, uclAitekataKamokuCode.GetSelectRow.HyojiName)), MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> MessageDialogResult2.Yes) Then
                    uclAitekataKamokuCode.SetError()
                    uclAitekataKamokuCode.SelectAll()
                    uclAitekataKamokuCode.Focus()
                    Return False
                End If
            End If
        End If

        ' Reaching this line means every check above passed, or was skipped by its own condition.
        Return True

    End Function

    ''' <summary>
    ''' Recomputes the tax, validates, then adds the entry. In Add mode with ZeiGakuShiwakeAutoKbn,
    ''' CallZeigakuShiwakeBunri may split the input into two rows. The first row is added, and the
    ''' second is loaded back into the input area for the user to confirm.
    ''' </summary>
    Private Sub AddAffirmation()

        '消費税の計算・表示処理
        CalcShohizeigaku(True)

        If (IsValidInputDenpyo() = False) Then
            Exit Sub
        End If

        If (ZeiGakuShiwakeAutoKbn = True AndAlso CurrentInputAreaMode = InputAreaMode.Add) Then

            ' True when either side's input class is "2". It is used only to choose focus when the
            ' entry is not added.
            Dim kmkBunriKbn = ((choboInputKbn.Equals("2")) OrElse (uclAitekataInputKbn.DBValue.Equals("2")))

            Dim bunriResult As Fw2.Data.ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri()

            ' For a split, the input area is replaced with the first result row, and the tax is
            ' recomputed before that row is added.
            If bunriResult.BunriKbn Then

                ShowInputAreaShiwakeDenpyo(bunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0))
                CalcShohizeigaku(True)

            End If

            Dim isInvoiceOn = CheckSeikyuKbnControlKbn(frmZaiFwShiwakeInputBase.SeikyuControlKbn.Zero)

            ' The entry is added here only when ZeinukiOmitZeiShiwakeKbn is False and the Zero
            ' seikyu control is off.
            If (BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn = False) AndAlso (isInvoiceOn = False) Then
                AddInputDenpyo()
                ' Setting the maximum to Count - 1 lets the scroll bar reach the row just added.
                vsbDenpyoIchiran.Maximum = ShiwakeDataView.Count - 1
                isAddAffirmation = True

                ' The new jisho row is inserted at index 0 and takes NJishoID from the row that
                ' was first before the insert, which then moves to index 1.
                If (bunriResult.BunriKbn AndAlso ShiwakeJishoMeisai IsNot Nothing) Then
                    Dim newRow = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow()
                    newRow.NJimushoID = UserContext.JimushoID
                    newRow.NNaibuID = UserContext.Komonsaki.NaibuID
                    newRow.NJishoID = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0).NJishoID
                    ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.InsertAt(newRow, 0)
                End If

                ScrollDenpyo(ShiwakeDataView.Count - 1)

                If (bunriResult.BunriKbn) Then

                    ' The second split row is given the number from the number box, so both halves
                    ' share one entry number before it is shown for editing.
                    bunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(1).NDenpyoNumber = txtDenpyoNumber.DBValue()
                    ShowInputAreaShiwakeDenpyo(bunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(1))
                    SelectKingakuControl()
                Else

                    SelectFirstInputControl()

                End If
            ElseIf ((kmkBunriKbn) AndAlso (Not isInvoiceOn)) Then
                ' In this branch nothing is added. When either side's kazei class is in
                ' KazeiKbnKamotsuList, focus goes to an amount box (txtNyukingaku when
                ' txtShukkingaku is blank); otherwise it goes to the tax box.
                If (KazeiKbnKamotsuList.Contains(bunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn) OrElse
                    KazeiKbnKamotsuList.Contains(bunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn)) Then
                    If (txtShukkingaku.DBValue Is DBNull.Value) Then
                        txtNyukingaku.Focus()
                    Else
                        txtShukkingaku.Focus()
                    End If
                Else
                    txtShohizeigaku.Focus()
                End If
            Else

                ' Reached whenever neither branch above applies, such as when the input class is
                ' not "2", or when the Zero seikyu control is on.
                AddInputDenpyo()
                vsbDenpyoIchiran.Maximum = ShiwakeDataView.Count - 1
                isAddAffirmation = True
                ScrollDenpyo(ShiwakeDataView.Count - 1)

                SelectFirstInputControl()

            End If

            ' Runs after every auto-split path, including the one that only moves focus.
            SetSeikyuKbnBackColor("")
            KingakuAreaControl(False)
        Else
            ' Outside the auto-split path, the view scrolls back to the index that was current
            ' before the add, not to the last row.
            Dim currentDataNo = CurrentDenpyoIndex

            AddInputDenpyo()
            vsbDenpyoIchiran.Maximum = ShiwakeDataView.Count - 1
            isAddAffirmation = True
            ScrollDenpyo(currentDataNo)
            SelectFirstInputControl()

        End If

    End Sub
    ''' <summary>
    ''' 編集確定ボタン押下時処理を行う
    ''' </summary>
    ''' <param name="isForward"></param>
    ''' <remarks></remarks>
    Private Sub EditAffirmation(Optional isForward As Boolean = True)

        ' Saved before the update so that, after sorting, the code can tell whether the edited row
        ' is still at this index.
        Dim selectDenpyoNo As Integer = CurrentDenpyoIndex


        '消費税の計算・表示処理
        CalcShohizeigaku(True)

        ' Reference mode skips validation but still goes through the change check and scrolling
        ' below.
        If (CurrentInputAreaMode <> InputAreaMode.Reference) Then
            If (IsValidInputDenpyo() = False) Then
                Exit Sub
            End If
        End If
        Dim updateTargetSerial As Integer = 0

        '選択中伝票の変更をチェック
        Dim modifiedState As ModifiedStateType = IsInputAreaModifiedState()

        Select Case (modifiedState)

            ' Only Edit mode writes an update. Added and UnChange results write nothing, and a
            ' change limited to the Fusen fields is passed on as fusen-only.
            Case ModifiedStateType.Modified, ModifiedStateType.ModifiedFunsenOnly
                If (CurrentInputAreaMode = InputAreaMode.Edit) Then

                    If (CurrentShiwakeDenpyo IsNot Nothing) Then
                        updateTargetSerial = CurrentShiwakeDenpyo.SerialNumber
                    End If

                    Dim isFusenOnly As Boolean
                    If (modifiedState = ModifiedStateType.ModifiedFunsenOnly) Then
                        isFusenOnly = True
                    Else
                        isFusenOnly = False
                    End If
                    UpdateInputDenpyo(isFusenOnly)
                End If

        End Select

        If (isForward) Then

            ' updateTargetSerial stays 0 when nothing was written. If the row at the old index no
            ' longer has the updated serial, the view is redrawn at the same position; otherwise
            ' it moves forward one row.
            If (updateTargetSerial <> 0 AndAlso ShiwakeDataView.Count > selectDenpyoNo AndAlso updateTargetSerial <> CType(m_shiwakeDataView(selectDenpyoNo).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow).SerialNumber) Then
                ScrollDenpyo(vsbDenpyoIchiran.Value)
            Else
                ScrollDenpyo(vsbDenpyoIchiran.Value + 1)
            End If
        Else
            ' Moving back stops at the first row; at position 0 no scroll is made.
            If (vsbDenpyoIchiran.Value > 0) Then
                ScrollDenpyo(vsbDenpyoIchiran.Value - 1)
            End If
        End If

        If (CurrentInputAreaMode = InputAreaMode.Add AndAlso FixKomokuKbn) Then
            ReleaseFixKomoku()
        End If

        ' In fixed-item mode, focus goes to FixKomokuTargetControl, and the F5, Shift+F5 and
        ' Shift+F8 functions are cleared.
        If FixKomokuKbn = False Then
            SelectFirstInputControl()
        ElseIf (FixKomokuKbn) Then
            FixKomokuTargetControl.Focus()
            ClearFunction(FunctionType.F5Key)
            ClearFunction(FunctionType.SF5Key)
            ClearFunction(FunctionType.SF8Key)
        End If

    End Sub

    ''' <summary>
    ''' With no targetRow, the tannitsu row is found from CurrentShiwakeDenpyo.ChoboUIKanriID, so a
    ''' current row must exist in that case.
    ''' </summary>
    Private Sub DeleteShiwakeDenpyo(Optional targetRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing)

        'DBに反映するデータ
        Dim choboRow As CZaiChoboInfoData.C_ZaiChoboInfoRow
        Dim tanRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        '更新する単一情報行が設定されていない場合、選択中行から単一情報行を取得する
        If (targetRow Is Nothing) Then
            tanRow = FindTannitsuDenpyo(CurrentShiwakeDenpyo.ChoboUIKanriID)
        Else
            tanRow = targetRow
        End If

        '単一行の更新
        tanRow.DeleteKbn = True
        tanRow.DeleteKbnName = "削"
        tanRow.ActionKbn = "2"
        If (MainInputKbn OrElse SubInputKbn) Then
            ' SakuseiKbn is "0" when MainInputKbn or SubInputKbn is set, and "1" otherwise.
            tanRow.SakuseiKbn = "0"
        Else
            tanRow.SakuseiKbn = "1"
        End If
        ' An existing KoshinKbn is kept; it is set to "1" only when it is null.
        If (tanRow.IsKoshinKbnNull()) Then
            tanRow.KoshinKbn = "1"
        End If

        '帳簿情報の削除項目を更新する
        choboRow = ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.FindByChoboUIKanriID(tanRow.TanitsuUIKanriID)
        ' When no chobo row has this TanitsuUIKanriID as its key, only the tannitsu row is
        ' changed.
        If (choboRow IsNot Nothing) Then
            ' These N-prefixed fields are read after the tannitsu updates above, so the chobo row
            ' gets the values as they stand after those updates.
            choboRow.NDeleteKbn = tanRow.NDeleteKbn
            choboRow.NDeleteKbnName = tanRow.NDeleteKbnName
            choboRow.NActionKbn = tanRow.NActionKbn
        End If

        ' Called after both rows have been changed, so it works with the deleted state on each.
        CallEntryTempTannitsuInfoEditData(False, False)

    End Sub

End Class
