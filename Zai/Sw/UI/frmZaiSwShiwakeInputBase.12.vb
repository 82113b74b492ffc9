' Supplies the shared enumerations and small structures for the journal-entry input form. It also
' drives the copied-journal stacker panel, numbered shortcut labels and the billing-category
' choice for a journal row. Quoting and clearing the stacker first check dictionary-quote mode, an
' option licence and a non-empty stack. They then swap the stacker and dictionary panels and
' switch the implant-guide layout between SetSheetRedraw(False) and SetSheetRedraw(True).
' Re-binding, first-control focus and function-key setup go through overridable methods that do
' nothing in this class.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSwShiwakeInputBase
    Inherits frmZaiFwShiwakeInputBase


#Region "プロパティ"


#Region "摘要"

    ''' <summary>
    ''' 摘要種別の列挙
    ''' </summary>
    Protected Enum TekiyoType
        Renso
        Key
        Code
    End Enum

#End Region

#End Region

#Region "列挙"

    Protected Enum CodeUpdateKbn As Integer
        Other
        Kamoku
        Hojo
        Bumon
    End Enum

    ''' <summary>
    ''' None is 0, so a default AdditionalInfoResult has InfoType None; the values are explicit, so
    ''' reordering members does not change their numbers.
    ''' </summary>
    Public Enum AdditionalInfoType As Integer
        None = 0
        ReceiptMeisai = 1
        BankMeisai = 2
        BankFileMeisai = 3
        SmartStorage = 4
        BillOneCSV = 5
        SmartSeikyuKanri = 6
        ReceiptBooks = 7
    End Enum

    Public Structure AdditionalInfoResult
        ''' <summary>追加情報種別</summary>
        Public InfoType As AdditionalInfoType
        ''' <summary>イメージタイプ</summary>
        Public ImageType As String
        ''' <summary>証憑イメージかどうか</summary>
        Public IsEvidenceImage As Boolean
    End Structure

    Protected Enum DenpyoDateErr As Integer
        Success
        OutRange
        InValid
        IsKakuteiTsuki
        UsedOtherUser
    End Enum

    ''' <summary>
    ''' Members take implicit values in order, F1Key = 0 to F12Key = 11, so each shifted key is its
    ''' unshifted key plus 12, e.g. SF5Key = 4 + 12 = 16.
    ''' </summary>
    Protected Enum FunctionType As Integer
        F1Key
        F2Key
        F3Key
        F4Key
        F5Key
        F6Key
        F7Key
        F8Key
        F9Key
        F10Key
        F11Key
        F12Key
        SF1Key
        SF2Key
        SF3Key
        SF4Key
        SF5Key
        SF6Key
        SF7Key
        SF8Key
        SF9Key
        SF10Key
        SF11Key
        SF12Key
    End Enum

    Protected Enum GetsujiKbn As Integer
        Getsuji
        GetsujiKessan
        Nenji
    End Enum

    ''' <summary>
    ''' Values are explicit and 2 is unused, so an Integer 2 cast to this type matches no member.
    ''' </summary>
    Protected Enum HyojiKeishiki As Integer
        Tannitsu = 0
        Chobo = 1
        Motocho = 3
        Nikkicho = 4
    End Enum

    Protected Enum InputAreaMode As Integer
        Disabled
        Add
        Insert
        Edit
        Reference
    End Enum

    Public Enum InputChangeStyle As Integer
        frmZaiSwZaimu2Input
        frmZaiSwSuitochoInput
        frmZaiSwFurikaeDenpyoInput
    End Enum

    Protected Enum ModifiedStateType As Integer
        UnChange
        Added
        Modified
        ModifiedFunsenOnly
    End Enum

    Friend Structure OtherUserPreReflectionInputData
        Public KariKamokuNaibuID As Object
        Public KariHojoNaibuID As Object
        Public KariBumonNaibuID As Object
        Public KashiKamokuNaibuID As Object
        Public KashiHojoNaibuID As Object
        Public KashiBumonNaibuID As Object
        Public kakuninMarkValue As Object
        Public RowVersion As Object
        Public UIKanriID As Integer
    End Structure

    Friend Structure ZandakaPopupCheckData
        Public ShiyoKbn As Boolean
        Public Code As String
        Public Name As String
    End Structure

#End Region

#Region "消費税"

    Protected Enum ZeiBunriRow
        ZeinukiRow = 0
        ZeigakuRow = 1
    End Enum

    Protected Enum UseFunction

        ''' <summary>
        ''' 消費税エラーチェック
        ''' </summary>
        ShohizeiError

        ''' <summary>
        ''' 消費税内訳チェック
        ''' </summary>
        ShohizeiUchiwakeCheck
    End Enum
#End Region

    ''' <summary>
    ''' Both the quote and the clear paths set this to False before calling ShowImplantGuide; being
    ''' Overridable, a derived form can act on the change in its setter.
    ''' </summary>
    Protected Overridable Property ShiwakeListColumnHeaderVisible As Boolean
        Get
            Return Me._ShiwakeListColumnHeaderVisible
        End Get

        Set(value As Boolean)
            Me._ShiwakeListColumnHeaderVisible = value
        End Set
    End Property


    ''' <summary>
    ''' Hiding the stacker panel wipes the editor text, so every path that hides it, including the
    ''' clear, discards whatever was typed in the editor.
    ''' </summary>
    Private Sub pnlShiwakeStacker_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlShiwakeStacker.VisibleChanged
        Try
            '表示されていないときにテキストを消去
            If Not pnlShiwakeStacker.Visible Then

                Me.uclShiwakeStackerEditor.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コピー仕訳引用の表示切替処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only Add or Insert mode proceeds. The panels are swapped before ShowImplantGuide receives
    ''' the stacker editor, and redraw stays off across the guide switch and
    ''' ReBindShiwakeDenpyo(True), so the sheet is not redrawn midway.
    ''' </summary>
    Private Sub frmZaiSwShiwakeInputBase_ShiwakeStackerQuoteEvent() Handles Me.ShiwakeStackerQuoteEvent
        Try

            '辞書引用モードなら何もしない
            If Me.JishoInyoKbn Then
                Return
            End If

            '仕訳辞書ライセンスが未申請なら抜ける
            If Not Me.IsOptionLicence("VerR07") Then
                Return
            End If

            '挿入・追加以外は処理を終了する
            If Me.CurrentInputAreaMode <> InputAreaMode.Add AndAlso _
               Me.CurrentInputAreaMode <> InputAreaMode.Insert Then

                Me.ShowInfoPanel("≪挿入･追加以外はできません≫", 5, False, True)
                Return
            End If

            If ZaiFwUIUtil.ShiwakeStaker.GetStackShiwake(Me.UserContext).C_ZaiTannitsuInfo.Rows.Count = 0 Then
                Me.ShowInfoPanel("≪コピー仕訳がありません≫", 5, False, True)
                Return

            End If

            '仕訳辞書のカーソルから遷移した場合に保存処理を行わないため
            '仕訳辞書でカーソルがあたっている場合は仕訳辞書の中身をクリアしておく
            If Me.ActiveControl Is Me.uclShiwakeJisho Then

                If Me.uclShiwakeJisho.Text <> String.Empty Then

                    ' Only text that resolves to no dictionary entry (GetJishoID returns -1) is
                    ' cleared; text matching an entry is kept.
                    If Me.uclShiwakeJisho.GetJishoID() = -1 Then

                        Me.uclShiwakeJisho.Text = String.Empty

                    End If

                End If

            End If

            If Me.pnlInfo.Visible Then
                Me.CloseInfoPanel()
            End If

            CloseInfoPanel()

            '仕訳辞書入力を隠してスタッカーを表示
            Me.pnlShiwakeJisho.Visible = False
            Me.pnlShiwakeStacker.Visible = True

            Me.SetSheetRedraw(False)

            'インプラントガイドへセットするのは、「常に開く」場合のみ
            Me.UseImplantGuideArea = True

            Me.ShiwakeListColumnHeaderVisible = False

            '強制的にレイアウト切り替え
            Me.ShowImplantGuide(KessanTsuki, Me.uclShiwakeStackerEditor)

            ' False marks an explicit open; ShiwakeStackerClear reads this flag to decide whether
            ' to remember the current guide.
            Me.ShiwakeStackerGuide.isInstantDisplay = False

            Me.ReBindShiwakeDenpyo(True)

            Me.SetSheetRedraw(True)

            'テキストにフォーカスを付ける
            Me.uclShiwakeStackerEditor.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("コピー仕訳引用処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub frmZaiSwShiwakeInputBase_ShiwakeStackerClearEvent() Handles Me.ShiwakeStackerClearEvent

        ShiwakeStackerClear()

    End Sub

    ''' <summary>
    ''' Drops the stack only after a Yes answer; a No, dictionary-quote mode, a missing licence or
    ''' an empty stack leaves everything unchanged. Afterwards the stacker panel is hidden and the
    ''' dictionary panel is shown only when IsUseShiwakeJisho is True.
    ''' </summary>
    Private Sub ShiwakeStackerClear()

        '辞書引用モードなら何もしない
        If Me.JishoInyoKbn Then
            Return
        End If

        '仕訳辞書ライセンスが未申請なら抜ける
        If Not Me.IsOptionLicence("VerR07") Then
            Return
        End If

        If ZaiFwUIUtil.ShiwakeStaker.GetStackShiwake(Me.UserContext).C_ZaiTannitsuInfo.Rows.Count = 0 Then
            Me.ShowInfoPanel("≪コピー仕訳がありません≫", 5, False, True)
            Return

        End If


        If UIUtil.ShowConfirmMessage(My.Resources.Resources.frmZaiSwShiwakeInputBase_StackerClear, MessageBoxButtons.YesNo, MessageBoxIcon.Question, False) <> Windows.Forms.DialogResult.Yes Then
            Return
        End If

        ZaiFwUIUtil.ShiwakeStaker.DropStackShiwake(Me.UserContext)


        'カーソル位置を確認した上でどうにかする

        If Me.ActiveControl Is Me.uclShiwakeStackerEditor Then

            'スタッカーを閉じる 
            Me.SelectFirstInputControl()
            Me.pnlShiwakeStacker.Visible = False
            Me.StackerBeforeControl = String.Empty
        Else

            'カーソルの当たっているセルを保持しておく
            Me.StackerBeforeIndex = Me.CurrentDenpyoIndex

            'カーソルの当たっているコントロールを保持しておく
            Me.StackerBeforeControl = Me.ActiveControl.Name

        End If

        'SF5直後なら辞書を起動前直前位置を保持しておく
        If Not TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideShiwakeStacker _
            OrElse Not Me.ShiwakeStackerGuide.isInstantDisplay Then

            ' The guide is saved unless the stacker guide is current with isInstantDisplay True,
            ' in which case the earlier saved guide stays; the quote path sets that flag False and
            ' this method sets it True. The saved value is Nothing when UseImplantGuideArea is
            ' False.
            Me.StackerBeforeImplantGuide = If(Me.UseImplantGuideArea, Me.CurrentImplantGuide, Nothing)
        End If

        '再描画指示
        Me.SetSheetRedraw(False)

        'インプラントガイドへセットするのは、「常に開く」場合のみ
        Me.UseImplantGuideArea = True

        '強制的にレイアウト切り替え
        Me.ShiwakeListColumnHeaderVisible = False
        Me.ShowImplantGuide(KessanTsuki, Nothing)

        Me.ShiwakeStackerGuide.isInstantDisplay = True

        Me.ReBindShiwakeDenpyo(True)

        Me.SetSheetRedraw(True)

        If Me.IsUseShiwakeJisho Then
            Me.pnlShiwakeJisho.Visible = True
        Else
            Me.pnlShiwakeJisho.Visible = False
        End If

        Me.pnlShiwakeStacker.Visible = False

        Me.ShowInfoPanel("≪コピー仕訳をクリアしました≫", 5, True, False)

    End Sub

    ''' <summary>
    ''' 辞書引用を中断する
    ''' </summary>
    Protected Sub StopShiwakeInyo()

        ' A True isAddAffirmation suppresses exactly one stop: the flag is cleared at the end
        ' regardless, so the next call proceeds normally.
        If Not isAddAffirmation Then

            If Me.JishoInyoKbn Then

                Me.JishoInyoKbn = False

                If Not Me.ShiwakeJishoMeisai Is Nothing Then
                    ' The field is set to Nothing after Dispose, so a later stop finds nothing to
                    ' dispose again.
                    Me.ShiwakeJishoMeisai.Dispose()
                    Me.ShiwakeJishoMeisai = Nothing
                End If

                InitFunctionKey()

            End If
        End If
        isAddAffirmation = False
    End Sub

#Region "ショートカットキー"

    ''' <summary>
    ''' Hides the shortcut labels and lblCtrl, and resets ctrlKeyDownTime to DateTime.MinValue.
    ''' </summary>
    Public Overrides Sub ResetCtrlKeyDownTime()

        If isShortCutLabelShow Then
            ShowShortcatLabel(False)
            isShortCutLabelShow = False
        End If

        ctrlKeyDownTime = DateTime.MinValue
        If lblCtrl.Visible Then
            lblCtrl.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Labels the controls 1 to 9 in order and the tenth "0"; the loop stops after ten, so further
    ''' controls get no label. Each label sits 3 pixels in from its control's Location, which
    ''' matches pnlBaseInput coordinates only when the control lies directly in that panel. Labels
    ''' start hidden and keep their target control in Tag.
    ''' </summary>
    Friend Sub SetShortCutLabel(ByVal controls() As Windows.Forms.Control)
        Dim i As Integer = 1
        For Each ctrl As Windows.Forms.Control In controls
            Dim label As Evrilix.Fw.UI.EvrilixFwRoundedLabel = New Evrilix.Fw.UI.EvrilixFwRoundedLabel
            label.Text = If(i = 10, "0", i.ToString)
            label.BackColor = Color.Crimson
            label.Location = New Point(ctrl.Location.X + 3, ctrl.Location.Y + 3)
            label.Size = New Size(15, 15)
            label.Font = New Font(Me.Font.Name, 8, FontStyle.Bold)
            label.Tag = ctrl
            label.Visible = False
            label.CornerRadius = 2
            shortCutLabels.Add(label)
            Me.pnlBaseInput.Controls.Add(label)
            label.BringToFront()

            i = i + 1
            If i > 10 Then Exit For
        Next
    End Sub

    Private Sub ShowShortcatLabel(ByVal isVisible As Boolean)
        isShortCutLabelShow = isVisible

        ' BringToFront on each show keeps the labels above controls added or reordered since they
        ' were created.
        For Each ctrl As Windows.Forms.Control In shortCutLabels
            ctrl.Visible = isVisible
            If isVisible Then ctrl.BringToFront()
        Next
    End Sub

    ''' <summary>
    ''' number is a 1-based position in shortCutLabels, e.g. 3 focuses the control tagged on the
    ''' third label; a number above the label count, or a disabled control, does nothing.
    ''' </summary>
    Private Sub SetShortcatFocus(ByVal number As Integer)
        If shortCutLabels.Count >= number Then

            Dim ctrl As Windows.Forms.Control = shortCutLabels(number - 1).Tag

            If ctrl.Enabled Then ctrl.Focus()

        End If
    End Sub

#End Region


#Region "スプレッドの操作"

    ''' <summary>
    ''' These hooks are empty here; the stacker paths call ReBindShiwakeDenpyo and
    ''' SelectFirstInputControl, so their effect comes only from overrides.
    ''' </summary>
    Protected Overridable Sub CallShiwakeStacker(Optional selects As List(Of Integer) = Nothing)

    End Sub

    Protected Overridable Sub ReBindShiwakeDenpyo(Optional isFixPos As Boolean = False)

    End Sub

    ''' <summary>
    ''' 仕訳帳の先頭入力項目にフォーカスをセット
    ''' </summary>
    Protected Overridable Sub SelectFirstInputControl()

    End Sub

    Protected Overridable Sub InitFunctionKey()

    End Sub

    Protected Overridable Sub CallShiwakeJisho()

    End Sub

    Protected Overridable Sub SetShiwakeFilterEnabled(isEnabled As Boolean)

    End Sub

#End Region

#Region "請求区分"

    ''' <summary>
    ''' Writes the NKari fields when isKarikata is True, otherwise the NKashi fields. Returns False
    ''' only when the row's tax category is unknown or not billing-enabled; every other outcome
    ''' returns True.
    ''' </summary>
    Protected Function JishoSeikyuKbnCheckToSet(isKarikata As Boolean, ByRef row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal seikyuKbn As String) As Boolean
        '課税区分と手入力の請求区分からの導出


        ' 請求区分マスタから検索する
        Dim lSeikyuKbn As Func(Of ZaiFwSeikyuKbnData, Boolean) = Function(c) c.SeikyuKbn = seikyuKbn

        ' First lookup: a code present in SeikyuKbnData is copied as is and ends the method.
        Dim seikyuKbnData As ZaiFwSeikyuKbnData = Me.SeikyuKbnData.FirstOrDefault(lSeikyuKbn)

        If seikyuKbnData IsNot Nothing Then
            If isKarikata Then
                row.NKariSeikyuKbn = seikyuKbnData.SeikyuKbn
            Else
                row.NKashiSeikyuKbn = seikyuKbnData.SeikyuKbn
            End If

            Return True
        End If


        '該当するものがなければ課税区分から取得
        Dim kazeiKbn As Integer = If(isKarikata, row.KariKazeiKbn, row.KashiKazeiKbn)
        Dim lKazeiKbn As Func(Of ZaiFwKazeiKbnData, Boolean) = Function(c) c.KazeiKbn = kazeiKbn

        Dim kazeiKbnData As ZaiFwKazeiKbnData = FwkKazeiData.FirstOrDefault(lKazeiKbn)

        ' With no tax-category record, or one whose SeikyuYukoKbn is not "1", the category is
        ' forced to "2" and the master is never consulted.
        If kazeiKbnData Is Nothing OrElse kazeiKbnData.SeikyuYukoKbn <> "1" Then
            If isKarikata Then
                row.NKariSeikyuKbn = "2"
            Else
                row.NKashiSeikyuKbn = "2"
            End If

            Return False
        End If

        'データを請求対象に切り替える処理
        Dim beforeData As ZaiFwSeikyuKbnData = Nothing

        ' The lambda captures the variable beforeData, so it sees the master entry assigned just
        ' below. AndAlso binds tighter than OrElse: a master UseOutSide earlier than the literal
        ' lets any candidate with equal ControlKbn and Remarks match; equal to the literal
        ' requires the candidate's UseOutSide to equal it too; later matches nothing.
        Dim sData As Func(Of ZaiFwSeikyuKbnData, Boolean) = Function(c) c.ControlKbn = beforeData.ControlKbn AndAlso c.Remarks = beforeData.Remarks AndAlso (beforeData.UseOutSide <= #12/31/9998# _
                        AndAlso c.UseOutSide = beforeData.UseOutSide OrElse beforeData.UseOutSide < #12/31/9998#)

        ' 請求区分マスタから同じ請求区分を検索する
        beforeData = SeikyuDataMaster.FirstOrDefault(Function(c As ZaiFwSeikyuKbnData) c.SeikyuKbn = seikyuKbn)

        ' Second lookup: the code's master entry is found and the first equivalent entry in
        ' SeikyuKbnData supplies the category.
        If beforeData IsNot Nothing Then


            '請求対象の請求区分を検索する
            Dim targetData As ZaiFwSeikyuKbnData = Me.SeikyuKbnData.FirstOrDefault(sData)

            If targetData IsNot Nothing Then

                If isKarikata Then
                    row.NKariSeikyuKbn = targetData.SeikyuKbn

                Else
                    row.NKashiSeikyuKbn = targetData.SeikyuKbn

                End If
                Return True


            End If

        End If

        ' Reached with no equivalent entry. When ToKeikasochi is before ValidDate and the master
        ' ControlKbn is "2" or "3", that side's input, rate and tax categories are zeroed and
        ' billing becomes "2", still returning True.
        If Me.ToKeikasochi < Me.ValidDate AndAlso beforeData IsNot Nothing AndAlso (beforeData.ControlKbn = "2" _
            OrElse beforeData.ControlKbn = "3") Then

            If isKarikata Then
                row.NKariInputKbn = "0"
                row.NKariZeiritsuKbn = "0"
                row.NKariKazeiKbn = 0
                row.NKariSeikyuKbn = "2"
            Else
                row.NKashiInputKbn = "0"
                row.NKashiZeiritsuKbn = "0"
                row.NKashiKazeiKbn = 0
                row.NKashiSeikyuKbn = "2"
            End If


        Else
            ' Every other case, including a code absent from the master, sets the category to "1";
            ' both branches assign the same value.
            If Me.FromKeikasochi > Me.ValidDate AndAlso beforeData IsNot Nothing Then
                If isKarikata Then
                    row.NKariSeikyuKbn = "1"
                Else
                    row.NKashiSeikyuKbn = "1"
                End If
            Else

                If isKarikata Then
                    row.NKariSeikyuKbn = "1"
                Else
                    row.NKashiSeikyuKbn = "1"
                End If
            End If
        End If

        Return True
    End Function

#End Region

End Class
