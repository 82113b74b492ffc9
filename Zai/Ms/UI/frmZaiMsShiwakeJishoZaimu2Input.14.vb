' Checks the entered header and detail rows before saving, and keeps the debit (Kari) and credit
' (Kashi) input fields in step with the chosen account. IsValidShiwakeJisho runs its checks in a
' fixed order. Several of them ask the user a question, and each exit returns a Koushin value that
' tells the caller whether to save, delete, skip or stay on the form. The Reflesh* methods run
' after an account or sub-account is chosen. They copy display names, enable or clear the
' dependent sub-account and department inputs, optionally reset the default tax kinds, tint the
' tax-rate label and feed the linked description guide. The tab-stop flags of the tax fields are
' shared state: SetShohizeiTabStopKbn reads them and ClearShohizeiTabStopKbn resets them.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Zai.Fw.UI.frmZaiFwShiwakeInputBase

#Region "チェック関数"

    ''' <summary>
    ''' 仕訳帳の内容が完全入力されているか、新しい画面で指定したGCを追加した画面
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidShiwakeJisho() As Koushin
        '' 仕訳帳コード
        txtJishoCode.ClearError()
        ' Removes error marks left by an earlier pass on every input-area control, so only the
        ' errors found by this pass remain visible.
        ClearErrorInputArea()
        ' Starts True because it is read right after btnGyoAffirmation_Click runs below, to decide
        ' whether that row confirmation failed.
        isValidDenpyo = True
        ' 仕訳帳の内容が入力されていない場合
        If txtJishoCode.DBValue Is DBNull.Value _
            AndAlso txtTorihikiTekiyoName.DBValue Is DBNull.Value _
            AndAlso txtTorihikiTekiyoNameFurigana.DBValue Is DBNull.Value _
            AndAlso ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count = 0 Then
            ' The form is treated as untouched only when the code, both names and the detail list
            ' are all empty, so nothing is saved and no question is asked.
            Return Koushin.Nashi
        End If

        ' 伝票確定されていない場合の処理
        If IsDecisionDenpyo() = False Then
            ' The answer decides what happens to the unconfirmed row. Cancel stays on the form
            ' with focus on the debit account. Yes confirms the row now. Any other answer goes on
            ' to the next checks without confirming it.
            Dim rnt As DialogResult = UIUtil.ShowMessage(UserContext, _
                "Zai_Con_NoDecisionDenpyo")
            'キャンセルの場合、フォーカスは借方科目とする
            If rnt = Windows.Forms.DialogResult.Cancel Then
                uclKariKamokuCode.Focus()
                Return Koushin.Cancel
            ElseIf rnt = Windows.Forms.DialogResult.Yes Then
                ' Calls the button's click handler directly, so the pending row goes through the
                ' same validation and adding as a real click. This can change the detail count
                ' checked next.
                btnGyoAffirmation_Click(btnGyoAffirmation, New EventArgs)
                'エラーであればキャンセル
                If isValidDenpyo = False Then
                    Return Koushin.Cancel
                End If
            End If
        End If

        ' 明細が入力されていない場合
        If ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count = 0 Then
            ' No detail rows remain. A Yes answer means discard the entry, and any other answer
            ' keeps the user on the form at the debit account.
            Dim rnt As DialogResult = UIUtil.ShowMessage(UserContext, _
                "Zai_Con_NoDenpyoMeisai")
            If rnt = Windows.Forms.DialogResult.Yes Then
                ' A nonzero JishoID means a stored record exists and has to be deleted. With 0
                ' there is nothing stored, so Nashi simply skips saving.
                If Me.JishoID <> 0 Then
                    Return Koushin.Delete
                Else
                    Return Koushin.Nashi
                End If
            Else
                uclKariKamokuCode.Focus()
                Return Koushin.Cancel
            End If
        End If

        ' 仕訳帳コードが入力されていなかったら、上書きするか聞く
        If txtJishoCode.DBValue Is DBNull.Value Then
            ' Details exist but the code is empty. Yes marks the code box and stays on the form.
            ' Any other answer returns Nashi, so the entry is not saved.
            Dim ret As DialogResult = UIUtil.ShowMessage(UserContext, _
                "Zai_Con_InputJishoCode")
            If ret = Windows.Forms.DialogResult.Yes Then
                txtJishoCode.SetError()
                txtJishoCode.Focus()
                Return Koushin.Cancel
            Else
                Return Koushin.Nashi
            End If
        End If

        ' 常に仕訳帳コードは重複エラー
        If NullReplace.NInt(ShiwakeJishoData.M_ZaiShiwakeJisho.Compute("COUNT(JishoCode)", _
           String.Format("JishoID <> {0} AND JishoCode = '{1}'", KanriJishoID, txtJishoCode.Text))) = 1 Then
            ' The Compute filter counts rows in the loaded master table that have the same code
            ' but a JishoID different from KanriJishoID, and this branch runs when that count
            ' equals 1. Example: editing ID 5 with code A01 while ID 7 also holds A01 gives a
            ' count of 1, and the entry is refused.
            txtJishoCode.SetError()
            ' TransitionKbn only chooses which of the two duplicate messages is shown. The outcome
            ' is Cancel either way.
            If TransitionKbn = False Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_DuplicationJishoCode")
            Else
                UIUtil.ShowMessage(UserContext, "Zai_Err_DuplicationJishoCodeKizonJisho")
            End If
            txtJishoCode.Focus()
            Return Koushin.Cancel
        End If

        ' Counts the detail rows that use the FukugoKamokuNaibuID account on either side, then
        ' separately the rows that use the ShokutiKamokuNaibuID account.
        If ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count > 0 Then
            Dim knfukugoNayoto_syokuti As Integer = NullReplace.NInt(ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Compute("COUNT(JimushoID)",
                                                                                                  "KariKamokuNaibuID = " & Me.FukugoKamokuNaibuID &
                                                                                                  " OR KashiKamokuNaibuID = " & Me.FukugoKamokuNaibuID))
            Dim kshokuti_nayoto_Fkukugo As Integer = NullReplace.NInt(ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Compute("COUNT(JimushoID)",
                                                                                                  "KariKamokuNaibuID = " & Me.ShokutiKamokuNaibuID &
                                                                                                  " OR KashiKamokuNaibuID = " & Me.ShokutiKamokuNaibuID))
            ' AndAlso means the question is asked only when both counts are positive. Example: one
            ' row debiting the Fukugo account and another crediting the Shokuti account gives 1
            ' and 1, so the prompt appears. Yes cancels, and any other answer falls through to
            ' Ari.
            If (knfukugoNayoto_syokuti > 0 AndAlso kshokuti_nayoto_Fkukugo > 0) AndAlso
                UIUtil.ShowMessage(UserContext, "Zai_Con_MixHukugoShokuchi") = Windows.Forms.DialogResult.Yes Then

                    uclKariKamokuCode.Focus()
                    Return Koushin.Cancel
            End If
        End If

        ' Every check passed or was accepted by the user, so the caller may save.
        Return Koushin.Ari
    End Function

#End Region

#Region "リンク処理"

    ''' <summary>
    ''' 借方科目に依存した項目を更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefleshLinkByKariKamoku(ByVal isShohizeiInitialize As Boolean)
        ' GetSelectRow gives Nothing when no account row is selected. In that case the name box is
        ' cleared, and the Nothing row also disables the sub-account and department inputs further
        ' down.
        Dim kariKamoku As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        '科目名をテキストボックスに転記
        kariKamoku = uclKariKamokuCode.GetSelectRow
        If kariKamoku IsNot Nothing Then
            txtKariKamokuHyojiName.Text = kariKamoku.HyojiName
        Else
            txtKariKamokuHyojiName.Clear()
        End If

        ' ガイド連動項目を更新する
        SetEnabledKariHojoAndBumon(kariKamoku)

        'デフォルト消費税区分を設定
        If IsUseShohizei = True Then
            ' Default tax kinds are reset only when the caller asks. Passing False keeps the tax
            ' values that are currently shown.
            If isShohizeiInitialize Then
                SetKariDefultShohizeiKbn(CodeUpdateKbn.Kamoku)
                SetShohizeiTabStopKbn()
                ' The debit taxation kind is passed first and the credit one second. The
                ' credit-side method passes them in the opposite order.
                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKariKazeiKbn.DBValue), NullReplace.NInt(uclKashiKazeiKbn.DBValue))
            End If
        End If

        '表示名テキストボックスの背景色設定
        If IsUseShohizei = True Then
            ' A ZeiritsuHenkoKbn of "2" paints the label in the caution color with normal text.
            ' Any other value, or no row, restores the label color, with the text color chosen by
            ' isFormColorChange.
            If kariKamoku IsNot Nothing AndAlso kariKamoku.ZeiritsuHenkoKbn.Equals("2") Then
                lblKariZeiritsuKbn.BackColor = ZeiritsuHenkoTyuiBackColor
                lblKariZeiritsuKbn.Appearance.ForeColor = SystemColors.ControlText
            Else
                lblKariZeiritsuKbn.BackColor = Me.LabelBackColor
                If isFormColorChange Then
                    lblKariZeiritsuKbn.Appearance.ForeColor = formForeColor
                Else
                    lblKariZeiritsuKbn.Appearance.ForeColor = Color.White
                End If
            End If
        End If


        ' 摘要連動用ガイドの連動項目を更新する
        RensoTekiyoGuide.KamokuNaibuID_Kari = uclKariKamokuCode.GetKamokuNaibuID
        RensoTekiyoGuide.KamokuName_Kari = txtKariKamokuHyojiName.Text
        'RensoTekiyoGuide.KamokuNaibuID_Kariはこれでトリガーしてるみたいだから、先に再表示かけないとだめ
        If RensoTekiyoGuide.Visible Then
            ' The guide is redrawn only while it is visible. The two assignments above must come
            ' first so that the redraw uses the new account.
            RensoTekiyoGuide.ShowGuide()
        End If

    End Sub


    ''' <summary>
    ''' 貸方科目に依存した項目を更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefleshLinkByKashiKamoku(ByVal isShohizeiInitialize As Boolean)
        ' Mirrors RefleshLinkByKariKamoku for the credit-side controls and the credit-side guide
        ' properties.
        Dim kashiKamoku As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        '科目名をテキストボックスに転記
        kashiKamoku = uclKashiKamokuCode.GetSelectRow
        If kashiKamoku IsNot Nothing Then
            txtKashiKamokuHyojiName.Text = kashiKamoku.HyojiName
        Else
            txtKashiKamokuHyojiName.Clear()
        End If

        ' ガイド連動項目を更新する
        SetEnabledKashiHojoAndBumon(kashiKamoku)

        'デフォルト消費税区分を設定
        If IsUseShohizei = True Then
            If isShohizeiInitialize Then
                SetKashiDefultShohizeiKbn(CodeUpdateKbn.Kamoku)
                SetShohizeiTabStopKbn()
                ' The credit taxation kind goes first here, the reverse of the debit side.
                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))
            End If
        End If

        '表示名テキストボックスの背景色設定
        If IsUseShohizei = True Then
            If kashiKamoku IsNot Nothing AndAlso kashiKamoku.ZeiritsuHenkoKbn.Equals("2") Then
                lblKashiZeiritsuKbn.BackColor = ZeiritsuHenkoTyuiBackColor
                lblKashiZeiritsuKbn.Appearance.ForeColor = SystemColors.ControlText
            Else
                lblKashiZeiritsuKbn.BackColor = Me.LabelBackColor
                If isFormColorChange Then
                    lblKashiZeiritsuKbn.Appearance.ForeColor = formForeColor
                Else
                    lblKashiZeiritsuKbn.Appearance.ForeColor = Color.White
                End If
            End If
        End If

        ' 摘要連動用ガイドの連動項目を更新する
        RensoTekiyoGuide.KamokuNaibuID_Kashi = uclKashiKamokuCode.GetKamokuNaibuID
        ' Both guide properties are set before the redraw below, the same ordering as on the debit
        ' side.
        RensoTekiyoGuide.kamokuname_kashi = txtKashiKamokuHyojiName.Text
        'RensoTekiyoGuide.KamokuName_Kariはこれでトリガーしてるみたいだから、先に再表示かけないとだめ
        If RensoTekiyoGuide.Visible Then
            RensoTekiyoGuide.ShowGuide()
        End If

    End Sub

    ''' <summary>
    ''' 借方科目に依存した項目を更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefleshLinkByKariHojo(ByVal isShohizeiInitialize As Boolean, _
                                      Optional ByVal isTekiyoTenki As Boolean = True)
        '科目名をテキストボックスに転記
        Dim hojoName As String

        Dim kariKamoku As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim kariHojo As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        kariKamoku = uclKariKamokuCode.GetSelectRow
        kariHojo = uclKariHojoCode.GetSelectRow
        ' Starts empty so that SetTekiyoHojoName gets an empty string when no sub-account is
        ' selected. String.IndexOf("") returns 0, not -1, so nothing is appended in that case.
        hojoName = String.Empty
        If kariHojo IsNot Nothing Then
            txtKariHojoHyojiName.Text = kariHojo.HyojiName
            hojoName = kariHojo.HojoName
        Else
            txtKariHojoHyojiName.Clear()
        End If

        ' The sub-account name goes into the description only when isTekiyoTenki is True (the
        ' default) and the parent account's HojoNameTenkiKbn flag is set.
        If isTekiyoTenki AndAlso kariKamoku IsNot Nothing AndAlso kariKamoku.HojoNameTenkiKbn Then
            SetTekiyoHojoName(hojoName)
        End If

        'デフォルト消費税区分を設定
        If IsUseShohizei = True Then
            If isShohizeiInitialize Then
                SetKariDefultShohizeiKbn(CodeUpdateKbn.Hojo)
                SetShohizeiTabStopKbn()
                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKariKazeiKbn.DBValue), NullReplace.NInt(uclKashiKazeiKbn.DBValue))
            End If
        End If

        '表示名テキストボックスの背景色設定
        If IsUseShohizei = True Then
            ' Unlike the account method, the tint here follows the sub-account row's
            ' ZeiritsuHenkoKbn. With no sub-account selected, the label is reset even if the
            ' account itself carries "2".
            If kariHojo IsNot Nothing AndAlso kariHojo.ZeiritsuHenkoKbn.Equals("2") Then
                lblKariZeiritsuKbn.BackColor = ZeiritsuHenkoTyuiBackColor
                lblKariZeiritsuKbn.Appearance.ForeColor = SystemColors.ControlText
            Else
                lblKariZeiritsuKbn.BackColor = Me.LabelBackColor
                If isFormColorChange Then
                    lblKariZeiritsuKbn.Appearance.ForeColor = formForeColor
                Else
                    lblKariZeiritsuKbn.Appearance.ForeColor = Color.White
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' 貸方科目に依存した項目を更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefleshLinkByKashiHojo(ByVal isShohizeiInitialize As Boolean, _
                                       Optional ByVal isTekiyoTenki As Boolean = True)
        ' Credit-side mirror of RefleshLinkByKariHojo, reading the credit account and sub-account
        ' pickers.
        Dim hojoName As String
        Dim kashiKamoku As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim kashiHojo As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        kashiKamoku = uclKashiKamokuCode.GetSelectRow
        kashiHojo = uclKashiHojoCode.GetSelectRow
        hojoName = String.Empty
        If kashiHojo IsNot Nothing Then
            txtKashiHojoHyojiName.Text = kashiHojo.HyojiName
            hojoName = kashiHojo.HojoName
        Else
            txtKashiHojoHyojiName.Clear()
        End If

        ' Uses the same transfer rule as the debit side, keyed on the credit account's
        ' HojoNameTenkiKbn flag.
        If isTekiyoTenki AndAlso kashiKamoku IsNot Nothing AndAlso kashiKamoku.HojoNameTenkiKbn Then
            SetTekiyoHojoName(hojoName)
        End If

        'デフォルト消費税区分を設定
        If IsUseShohizei = True Then
            If isShohizeiInitialize Then
                SetKashiDefultShohizeiKbn(CodeUpdateKbn.Hojo)
                SetShohizeiTabStopKbn()
                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclKashiKazeiKbn.DBValue), NullReplace.NInt(uclKariKazeiKbn.DBValue))
            End If
        End If

        '表示名テキストボックスの背景色設定
        If IsUseShohizei = True Then
            ' The credit label tint follows the credit sub-account row, and is reset when no
            ' sub-account is selected.
            If kashiHojo IsNot Nothing AndAlso kashiHojo.ZeiritsuHenkoKbn.Equals("2") Then
                lblKashiZeiritsuKbn.BackColor = ZeiritsuHenkoTyuiBackColor
                lblKashiZeiritsuKbn.Appearance.ForeColor = SystemColors.ControlText
            Else
                lblKashiZeiritsuKbn.BackColor = Me.LabelBackColor
                If isFormColorChange Then
                    lblKashiZeiritsuKbn.Appearance.ForeColor = formForeColor
                Else
                    lblKashiZeiritsuKbn.Appearance.ForeColor = Color.White
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' 補助科目名を摘要に転記する処理
    ''' </summary>
    ''' <param name="hojoName"></param>
    ''' <remarks></remarks>
    Private Sub SetTekiyoHojoName(ByVal hojoName As String)
        '摘要に補助科目名がなければ補助科目名を追記。
        If uclTekiyo.Text.IndexOf(hojoName) = -1 Then
            ' Joins the name to the current text with one space, or with no space when the text is
            ' empty. Example: "Rent" and "ABC" give "Rent ABC". StringDivide is asked for two
            ' pieces with TekiyoTextMaxLength, and both pieces are read below.
            Dim tekiyo() As String = Framework.Library.Strings.StringDivide( _
                uclTekiyo.Text & If(uclTekiyo.Text.Equals(String.Empty), "", " ") & hojoName, 2, TekiyoTextMaxLength)
            ' Puts a line break between the pieces only when the description already contained
            ' one.
            If uclTekiyo.Text.IndexOf(vbCrLf) = -1 Then
                uclTekiyo.Text = tekiyo(0)
            Else
                uclTekiyo.Text = tekiyo(0) & vbCrLf
            End If
            ' The second piece is cut with MidB from position 1 for a length of 36 before it is
            ' appended.
            uclTekiyo.Text &= Framework.Library.Strings.MidB(tekiyo(1), 1, 36)
        End If

    End Sub

    ''' <summary>
    ''' 補助科目関連項目の入力可・不可を切り分ける
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledKariHojoAndBumon(Optional ByVal rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing)
        '補助科目の入力可・不可を切り分ける
        If rowKamoku Is Nothing Then
            ' Callers may pass the row they already fetched. Otherwise the current debit selection
            ' is read.
            rowKamoku = uclKariKamokuCode.GetSelectRow
        End If
        If rowKamoku IsNot Nothing AndAlso rowKamoku.HojoShiyoKbn Then
            uclKariHojoCode.Enabled = True
            ' Limits the sub-account picker to the parent account's internal ID and display name.
            uclKariHojoCode.KamokuNaibuID = NullReplace.NInt(uclKariKamokuCode.GetNaibuIDDBValue)
            uclKariHojoCode.KamokuName = rowKamoku.HyojiName
        Else
            ' The -1 ID, the DBNull value and the cleared name make sure no stale sub-account
            ' survives when the account does not use sub-accounts.
            uclKariHojoCode.KamokuNaibuID = -1
            uclKariHojoCode.KamokuName = String.Empty
            uclKariHojoCode.DBValue = DBNull.Value
            uclKariHojoCode.Enabled = False
            txtKariHojoHyojiName.Clear()
        End If

        '部門については、連動処理で設定有無を設定
        If rowKamoku Is Nothing Then
        ElseIf IsUseBumon AndAlso rowKamoku.BumonShiyoKbn Then
            ' The department control is enabled when the account uses departments, with IsUseBumon
            ' checked first, or uses projects. The early Return skips the clearing at the end.
            SetBumonDisplayMode(uclKariKamokuCode, uclKariBumonCode)
            uclKariBumonCode.Enabled = True
            Return
        ElseIf IsUseProject AndAlso rowKamoku.ProjectShiyoKbn Then
            SetBumonDisplayMode(uclKariKamokuCode, uclKariBumonCode)
            uclKariBumonCode.Enabled = True
            Return
        End If
        ' Reached when there is no row or when neither department nor project use applies. The
        ' value is cleared and the control disabled.
        uclKariBumonCode.DBValue = DBNull.Value
        uclKariBumonCode.Enabled = False

    End Sub

    ''' <summary>
    ''' 補助科目関連項目の入力可・不可を切り分ける
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledKashiHojoAndBumon(Optional ByVal rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing)
        '補助科目の入力可・不可を切り分ける
        If rowKamoku Is Nothing Then
            ' Credit-side mirror of SetEnabledKariHojoAndBumon. It falls back to the current
            ' credit selection.
            rowKamoku = uclKashiKamokuCode.GetSelectRow
        End If
        If rowKamoku IsNot Nothing AndAlso rowKamoku.HojoShiyoKbn Then
            uclKashiHojoCode.Enabled = True
            uclKashiHojoCode.KamokuNaibuID = NullReplace.NInt(uclKashiKamokuCode.GetNaibuIDDBValue)
            uclKashiHojoCode.KamokuName = rowKamoku.HyojiName
        Else
            ' Clears the credit sub-account state so that no value from the previous account
            ' remains.
            uclKashiHojoCode.KamokuNaibuID = -1
            uclKashiHojoCode.KamokuName = String.Empty
            uclKashiHojoCode.DBValue = DBNull.Value
            uclKashiHojoCode.Enabled = False
            txtKashiHojoHyojiName.Clear()
        End If

        '部門については、連動処理で設定有無を設定
        If rowKamoku Is Nothing Then
        ElseIf IsUseBumon AndAlso rowKamoku.BumonShiyoKbn Then
            ' Uses the same department-then-project precedence as the debit side, with the Return
            ' skipping the clearing below.
            SetBumonDisplayMode(uclKashiKamokuCode, uclKashiBumonCode)
            uclKashiBumonCode.Enabled = True
            Return
        ElseIf IsUseProject AndAlso rowKamoku.ProjectShiyoKbn Then
            SetBumonDisplayMode(uclKashiKamokuCode, uclKashiBumonCode)
            uclKashiBumonCode.Enabled = True
            Return
        End If
        ' No usable row, or neither department nor project use applies, so the credit department
        ' is emptied and locked.
        uclKashiBumonCode.DBValue = DBNull.Value
        uclKashiBumonCode.Enabled = False

    End Sub

    ''' <summary>
    ''' 消費税区分すべてのタブキー到達ステータスを解除
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearShohizeiTabStopKbn()
        '借方
        If tabStopKariZeiritsuKbn Then
            ' Each set flag has its color redrawn with GetSkipColor(True) and is then cleared.
            ' Controls whose flag is already False are not touched.
            uclKariZeiritsuKbn.BackColor = GetSkipColor(True)
            tabStopKariZeiritsuKbn = False
        End If
        If tabStopKariKazeiKbn Then
            uclKariKazeiKbn.BackColor = GetSkipColor(True)
            tabStopKariKazeiKbn = False
        End If
        If tabStopKariSeikyuKbn Then
            ' The Seikyu field's color also depends on the taxation kind value, so that value is
            ' passed along with the skip state.
            SetSeikyuKbnBackColor(uclKariSeikyuKbn, True, uclKariKazeiKbn.DBValue)
            tabStopKariSeikyuKbn = False
        End If

        '貸方
        If tabStopKashiZeiritsuKbn Then
            ' Applies the same reset to the credit-side tax fields.
            uclKashiZeiritsuKbn.BackColor = GetSkipColor(True)
            tabStopKashiZeiritsuKbn = False
        End If
        If tabStopKashiKazeiKbn Then
            uclKashiKazeiKbn.BackColor = GetSkipColor(True)
            tabStopKashiKazeiKbn = False
        End If
        If tabStopKashiSeikyuKbn Then
            SetSeikyuKbnBackColor(uclKashiSeikyuKbn, True, uclKashiKazeiKbn.DBValue)
            tabStopKashiSeikyuKbn = False
        End If

    End Sub

    ''' <summary>
    ''' 消費税区分すべてのタブキー到達ステータスを設定
    ''' </summary>
    ''' <remarks>
    ''' テキストボックスを1度もTABキーで通らない例
    ''' 金額エラー⇒行確定 で消費税区分の背景色をリセットしてしまう
    ''' ※ 金額が空の状態なら何故か消費税区分に行って更新をかけるが、
    '''    値が入った状態で新しいGCを作り行確定ボタンを押下すると起こる
    ''' </remarks>
    Private Sub SetShohizeiTabStopKbn()
        '借方
        If IsError(uclKariZeiritsuKbn) = False Then
            ' Controls showing an error keep their error coloring. Every other control is colored
            ' with GetSkipColor of the negated flag, which is True when the field has not been
            ' reached by Tab.
            uclKariZeiritsuKbn.BackColor = GetSkipColor(tabStopKariZeiritsuKbn = False)
        End If

        If IsError(uclKariKazeiKbn) = False Then
            uclKariKazeiKbn.BackColor = GetSkipColor(tabStopKariKazeiKbn = False)
        End If

        If IsError(uclKariSeikyuKbn) = False Then
            SetSeikyuKbnBackColor(uclKariSeikyuKbn, tabStopKariSeikyuKbn = False, uclKariKazeiKbn.DBValue)
        End If

        '貸方
        If IsError(uclKashiZeiritsuKbn) = False Then
            ' Credit side: the same rule, keyed on the credit flags and the credit taxation kind.
            uclKashiZeiritsuKbn.BackColor = GetSkipColor(tabStopKashiZeiritsuKbn = False)
        End If

        If IsError(uclKashiKazeiKbn) = False Then
            uclKashiKazeiKbn.BackColor = GetSkipColor(tabStopKashiKazeiKbn = False)
        End If

        If IsError(uclKashiSeikyuKbn) = False Then
            SetSeikyuKbnBackColor(uclKashiSeikyuKbn, tabStopKashiSeikyuKbn = False, uclKashiKazeiKbn.DBValue)
        End If

    End Sub

    ''' <summary>
    ''' エラークリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearErrorInputArea()
        ' Clears the debit fields, then the credit fields, then the amount and tax amount, so that
        ' the next validation starts with no stale marks.
        uclKariKamokuCode.ClearError()
        uclKariHojoCode.ClearError()
        uclKariBumonCode.ClearError()
        uclKariInputKbn.ClearError()
        uclKariZeiritsuKbn.ClearError()
        uclKariKazeiKbn.ClearError()
        uclKariSeikyuKbn.ClearError()
        uclKashiKamokuCode.ClearError()
        uclKashiHojoCode.ClearError()
        uclKashiBumonCode.ClearError()
        uclKashiInputKbn.ClearError()
        uclKashiZeiritsuKbn.ClearError()
        uclKashiKazeiKbn.ClearError()
        uclKashiSeikyuKbn.ClearError()

        txtKingaku.ClearError()
        txtShohizeigaku.ClearError()

    End Sub

#End Region
End Class
