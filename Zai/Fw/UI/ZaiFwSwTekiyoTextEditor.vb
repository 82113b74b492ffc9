' Wraps the GrapeCity text box txtTekiyo in a user control that re-raises its events and drives
' the guide panels of its host form, frmZaiFwShiwakeInputBase, from what the user commits through
' the IME. TextChanging enforces Shift_JIS byte limits and records BeforeText, the text as it was
' before the current composition. ImeEndComposition compares BeforeText with the new text to
' isolate the committed characters. It uses those characters and the IME reading gathered in
' ReadString to switch among the four guides (m_DrawGuideState 0 to 3), search the shown guide, or
' expand the "*" and "+" shortcuts. SelectGuide inserts the chosen guide row's text at the caret,
' while Enter and Leave keep each guide's TargetControl bound to this control. m_ParentForm is set
' on Load and read by nearly every member, so Load must run before any input is handled.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.Input
Imports System.ComponentModel

Public Class ZaiFwSwTekiyoTextEditor
    Inherits ZaiFwUserControlBase
    Implements IZaiFwSwControlInterface
    Implements IJalnorexErrorControl
#Region " Vriable "
    ''' <summary>
    ''' Host form that owns the guides and the basic info data. It is set once on Load, and the
    ''' handlers dereference it without a Nothing check.
    ''' </summary>
    Private m_ParentForm As frmZaiFwShiwakeInputBase

    'ガイドの状態
    Private m_DrawGuideState As Integer = 0

    'マルチバイト文字列による文字列長のエラーチェック
    Private BeforeText As String = ""
    ''' <summary>
    ''' True once TextChanging has captured BeforeText for the current composition, so later changes
    ''' in the same composition do not overwrite it. The Text and DBValue setters and
    ''' ImeEndComposition reset it to False.
    ''' </summary>
    Private isTextChenge As Boolean = False
    ''' <summary>
    ''' Set by KeyDown for delete, backspace and clipboard keys, by the cut, paste and undo events,
    ''' and by SelectGuide. Any other key cleared in KeyDown resets it. While it is True,
    ''' TextChanging takes the changed text as the new baseline.
    ''' </summary>
    Private isKeybordTextChange As Boolean = False
    'カーソル位置の文字列バックアップ用
    Private InputFurigana As String = ""

    'IMEボックスの表示状況
    Private m_IsShowGuide As Boolean = True

    ''' <summary>
    ''' When True, committing a lone "*" inserts m_MaeTekiyo at the caret (see ImeEndComposition).
    ''' </summary>
    Private m_isAsteriskInput As Boolean = False

    ''' <summary>
    ''' When True, committing "*" followed by up to four digits points the RensoTekiyoGuide at the
    ''' account whose code those digits give.
    ''' </summary>
    Private m_isRensoTekiyoShiteiKamoku As Boolean = True

    '*による前の摘要入力用
    Private m_MaeTekiyo As String = ""

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Character Method "
    ''' <summary>
    ''' Binds the control to its host at run time and turns on the IME reading events that feed
    ''' ReadString.
    ''' </summary>
    Private Sub ZaiFwSwKamokuIDTextEditor_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' In design mode there is no shiwake host form, so the cast and the IME hookup are
        ' skipped.
        If Me.DesignMode Then Return


        ' CType throws if the host is not a frmZaiFwShiwakeInputBase. Every guide operation below
        ' depends on this reference.
        m_ParentForm = CType(Me.ParentForm, frmZaiFwShiwakeInputBase)

        ' Without this, Furigana raises no ResultString for txtTekiyo and ReadString stays empty,
        ' so ImeEndComposition would return at once.
        Furigana.SetCausesImeEvent(txtTekiyo, True)

    End Sub

    ''' <summary>
    ''' Unbinds the three tekiyo guides when focus leaves for something other than one of them. The
    ''' deferred check below then rebinds them if the focus actually landed inside a guide.
    ''' </summary>
    Private Sub ZaiFwSwTekiyoTextEditor_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Leave
        ' Uses non-short-circuit And, so all three ContainsFocus values are evaluated.
        If Not m_ParentForm.RensoTekiyoGuide.ContainsFocus And Not m_ParentForm.KeyTekiyoGuide.ContainsFocus And Not m_ParentForm.CodeTekiyoGuide.ContainsFocus Then
            m_ParentForm.RensoTekiyoGuide.TargetControl = Nothing
            m_ParentForm.KeyTekiyoGuide.TargetControl = Nothing
            m_ParentForm.CodeTekiyoGuide.TargetControl = Nothing
        End If
        ' Mono raises Leave before the focus has moved, so a click into a guide's list unbound
        ' them above: once the focus has moved, a guide holding it with no target binds them back.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             ' The TargetControl Is Nothing test keeps a guide
                                             ' that another control has already claimed from being
                                             ' taken back.
                                             If (m_ParentForm.RensoTekiyoGuide.ContainsFocus And m_ParentForm.RensoTekiyoGuide.TargetControl Is Nothing) Or (m_ParentForm.KeyTekiyoGuide.ContainsFocus And m_ParentForm.KeyTekiyoGuide.TargetControl Is Nothing) Or (m_ParentForm.CodeTekiyoGuide.ContainsFocus And m_ParentForm.CodeTekiyoGuide.TargetControl Is Nothing) Then
                                                 m_ParentForm.RensoTekiyoGuide.TargetControl = Me
                                                 m_ParentForm.KeyTekiyoGuide.TargetControl = Me
                                                 m_ParentForm.CodeTekiyoGuide.TargetControl = Me
                                             End If
                                         End Sub))
    End Sub

#End Region

#Region "フリガナ操作用パス"
    ''' <summary>
    ''' IME reading text collected from ResultString during one composition. It is consumed by
    ''' ImeEndComposition and cleared in its Finally block, so each reading is used once.
    ''' </summary>
    Private ReadString As String = String.Empty

    ''' <summary>
    ''' Appends rather than assigns, so several result strings raised within one composition are
    ''' concatenated before the end-of-composition handler reads them.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        Try
            ReadString &= e.ReadString
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Rethrows after showing the message, so the IME component sees the failure.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Runs when an IME composition is committed. It works out which characters were just
    ''' committed, decides whether they stay in the text or act as a guide command, searches the
    ''' shown guide, and updates BeforeText and InputFurigana for the next composition.
    ''' </summary>
    Private Sub txtTekiyo_ImeEndComposition() Handles txtTekiyo.ImeEndComposition
        Try
            ' Pumps queued window messages first, so Text, SelectionStart and ReadString are read
            ' after anything still queued from the composition has been handled.
            System.Windows.Forms.Application.DoEvents()

            ' These early returns still pass through Finally, which clears ReadString.
            If Me.ReadOnly OrElse Not Me.Enabled Then Return
            If ReadString = String.Empty Then Return

            ' A committed single half-width or full-width space is kept as text. Only the baseline
            ' moves, and no guide work is done.
            If ReadString = " " Or ReadString = "　" Then
                BeforeText = Me.Text
                Return
            End If

            Dim bufstr, str As String
            bufstr = Me.Text
            Dim selstart As Integer
            selstart = txtTekiyo.SelectionStart
            Dim TargetLen As Integer
            ' The committed length is how much the text grew since BeforeText. For example,
            ' BeforeText "ABC" and Text "ABC//" give 2. If the text shrank, the whole text is
            ' treated as committed.
            TargetLen = Me.Text.Length - BeforeText.Length
            If TargetLen < 0 Then TargetLen = Me.Text.Length

            ' The committed run is taken to end at the caret. For example, caret 5 and length 2
            ' give start 3, so str is "//". A negative start is clamped to 0.
            Dim TargetStart As Integer = txtTekiyo.SelectionStart - TargetLen
            If TargetStart < 0 Then TargetStart = 0

            ' str is the committed text as it appears in the box, which may differ from
            ' ReadString, the IME reading.
            str = bufstr.Substring(TargetStart, TargetLen)

            Dim InputChar As String = ""

            Dim iCheck As Boolean = True

            Dim isTokurei As Boolean = False
            Dim isTorihikisakiFilter As Boolean = False
            isTorihikisakiFilter = m_ParentForm.UseTorihikiGuide

            ' Both half-width and full-width spellings of the two commands are accepted.
            isTokurei = (str.Equals("//") OrElse str.Equals("／／"))


            Dim isTorihikisakiFilterOn As Boolean

            isTorihikisakiFilterOn = (str.Equals("/*") OrElse str.Equals("／＊"))

            'バッファから特例入力文字列を削除
            Me.Text = bufstr.Remove(TargetStart, TargetLen)
            ' The committed text is removed up front. Paths that keep it put bufstr and selstart
            ' back later, either at the early returns or when iCheck is True. Paths that end with
            ' iCheck False leave it removed, so command characters disappear from the field. The
            ' Text setter also resets BeforeText.
            txtTekiyo.SelectionStart = TargetStart

            '科目・科目内訳ガイド
            If (m_DrawGuideState = 0 OrElse m_DrawGuideState = 3) Then
                ' In guide state 0 or 3, a two-digit numeric reading is dropped from the text. A
                ' failed search below can set iCheck back to True.
                If IsNumeric(ReadString) AndAlso ReadString.Length = 2 Then
                    iCheck = False
                End If
            End If

            '特例抽出
            If isTorihikisakiFilter AndAlso (ReadString.Equals("//") OrElse ReadString.Equals("/*") OrElse isTokurei OrElse isTorihikisakiFilterOn) Then
                If m_DrawGuideState <> 3 Then
                    DrawTekiyoGuide(3)
                End If
                iCheck = False
            Else
                ' A slash-prefixed commit opens the KeyTekiyo guide in mode 0 and searches by the
                ' text after the slash. For example, "/abc" gives InputChar "abc".
                If str.StartsWith("/") Or str.StartsWith("／") Then
                    InputChar = str.Substring(1)
                    If m_DrawGuideState <> 1 Then
                        DrawTekiyoGuide(1)
                    End If
                    m_ParentForm.KeyTekiyoGuide.KeyTekiyoKbn = 0
                    iCheck = False
                ElseIf m_DrawGuideState = 1 Then
                    If IsNumeric(ReadString) And ReadString.Length = 2 Then
                        iCheck = False
                    End If
                    m_ParentForm.KeyTekiyoGuide.KeyTekiyoKbn = 1
                End If
            End If

            ' A three-digit numeric reading switches to the CodeTekiyo guide (state 2). This check
            ' runs after the slash handling, so a three-digit reading overrides the state chosen
            ' there.
            If IsNumeric(ReadString) And ReadString.Length = 3 Then
                If Not m_DrawGuideState = 2 Then
                    DrawTekiyoGuide(2)
                End If
                iCheck = False
            End If

            Dim Info As ZaiBasicInfoData.M_ZaiBasicInfoRow
            ' Expects at least one basic info row. With an empty table, Rows(0) throws, and the
            ' Catch below reports it.
            Info = m_ParentForm.BasicInfoData.M_ZaiBasicInfo.Rows(0)

            ' In furigana search mode, a commit whose text differs from its reading (for example,
            ' converted kanji) is kept as ordinary text. Its reading is added to InputFurigana,
            ' and no guide search is made.
            If Info.TekiyoFuriganaSearchKbn Then
                ' Skipped while the KeyTekiyo guide is in slash mode, because the slash branch has
                ' already decided what to do.
                If m_DrawGuideState <> 1 OrElse m_ParentForm.KeyTekiyoGuide.KeyTekiyoKbn <> 0 Then

                    If str <> ReadString AndAlso Not IsNumeric(ReadString) Then
                        ' ReadString is known to be non-empty here, so Substring(0, 1) is safe.
                        ' "*" and "+" shortcuts and the Torihikisaki commands fall through to the
                        ' command handling below.
                        If ReadString.Substring(0, 1) <> "*" AndAlso ReadString.Substring(0, 1) <> "+" AndAlso Not ReadString.Equals("//") AndAlso Not ReadString.Equals("/*") AndAlso Not isTokurei AndAlso Not isTorihikisakiFilterOn Then

                            Me.Text = bufstr
                            txtTekiyo.SelectionStart = selstart
                            InputFurigana = InputFurigana & ReadString
                            Me.BeforeText = Me.Text
                            isTextChenge = False

                            Return
                        End If
                    Else
                        ' A commit identical to its reading, or a numeric reading, is not restored
                        ' here. It goes on to the guide search.
                        iCheck = False
                    End If
                End If
            Else
                '一般摘要を入力する場合の処理を追加
                'KeyTekiyoGuideを表示されていない
                If m_DrawGuideState <> 1 OrElse m_ParentForm.KeyTekiyoGuide.KeyTekiyoKbn <> 0 Then
                    ' Outside furigana search mode, the same keep-as-text rule applies. There is
                    ' no Else, so iCheck keeps the value set above.
                    If str <> ReadString AndAlso Not IsNumeric(ReadString) Then
                        If ReadString.Substring(0, 1) <> "*" AndAlso ReadString.Substring(0, 1) <> "+" AndAlso Not ReadString.Equals("//") AndAlso Not ReadString.Equals("/*") AndAlso Not isTokurei AndAlso Not isTorihikisakiFilterOn Then
                            Me.Text = bufstr
                            txtTekiyo.SelectionStart = selstart
                            InputFurigana = InputFurigana & ReadString
                            Me.BeforeText = Me.Text
                            isTextChenge = False

                            Return
                        End If
                    End If
                End If
            End If
            ' The empty branches that follow skip the guide search for "*" commits whose text
            ' differs from the reading, for any "+" reading, and for Torihikisaki commands while
            ' that guide is shown. All other commits search the guide named by m_DrawGuideState.
            Dim isSearchSucceeded As Boolean = False
            '取引先もしくは連想摘要が選択された場合

            If ReadString.Substring(0, 1) = "*" AndAlso str <> ReadString Then
            ElseIf ReadString.Substring(0, 1) = "+" Then
            ElseIf isTorihikisakiFilter AndAlso m_DrawGuideState = 3 AndAlso (ReadString.Equals("//") OrElse ReadString.Equals("/*") OrElse isTokurei OrElse isTorihikisakiFilterOn) Then
            Else
                ' State 0 searches RensoTekiyo by reading, state 2 searches CodeTekiyo, and state
                ' 3 searches Torihikisaki. State 1 searches KeyTekiyo with InputChar in mode 0 or
                ' with the reading in mode 1.
                Select Case m_DrawGuideState
                    Case 0
                        isSearchSucceeded = m_ParentForm.RensoTekiyoGuide.SearchGuide(ReadString)
                    Case 1
                        Select Case m_ParentForm.KeyTekiyoGuide.KeyTekiyoKbn
                            Case 0
                                ' InputChar is filled only by the slash branch in this same call.
                                ' Otherwise it is an empty string.
                                isSearchSucceeded = m_ParentForm.KeyTekiyoGuide.SearchGuide(InputChar)
                            Case 1
                                isSearchSucceeded = m_ParentForm.KeyTekiyoGuide.SearchGuide(ReadString)
                        End Select
                    Case 2
                        isSearchSucceeded = m_ParentForm.CodeTekiyoGuide.SearchGuide(ReadString)
                    Case 3
                        isSearchSucceeded = m_ParentForm.TorihikisakiGuide.SearchGuide(ReadString)
                End Select
            End If

            ' When nothing matched and the commit is ordinary converted text, it is put back. This
            ' overrides any earlier False, except for the Torihikisaki commands.
            If isSearchSucceeded = False AndAlso str <> ReadString AndAlso Not isTokurei AndAlso Not isTorihikisakiFilterOn Then
                iCheck = True
            End If
            '*による科目が指定された場合
            If isSearchSucceeded = False Then
                ' "*" plus one to four digits picks an account for the RensoTekiyo guide. For
                ' example, "*123" gives Substring(1) = "123", which has length 3 and is numeric,
                ' so it looks up account code 123. A lone "*" fails IsNumeric("") and is handled
                ' below.
                If m_isRensoTekiyoShiteiKamoku AndAlso ReadString.Substring(0, 1) = "*" AndAlso ReadString.Substring(1).Length < 5 AndAlso IsNumeric(ReadString.Substring(1)) Then

                    ' GetKamokuNaibuID returns -1 when the code is unknown, and the guide is then
                    ' left unchanged.
                    Dim kamokuid As Integer = m_ParentForm.KamokuGuide.GetKamokuNaibuID(CType(ReadString.Substring(1), Integer))

                    '科目が見つかりった場合
                    If kamokuid <> -1 Then

                        m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Shitei = kamokuid
                        ' Stores the account's HyojiName with the ID, then redraws the RensoTekiyo
                        ' guide so it lists that account's entries.
                        m_ParentForm.RensoTekiyoGuide.KamokuName_Shitei = m_ParentForm.KamokuGuide.GetSelectRow(m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Shitei).HyojiName
                        DrawTekiyoGuide(0)

                    End If

                    ' The "*digits" text is removed whether or not the account was found.
                    iCheck = False

                End If

                ' "+" plus one or two digits selects an invoice special case by its Renban. For
                ' example, "+5" looks for the row with Renban 5.
                If ReadString.Substring(0, 1) = "+" AndAlso ReadString.Substring(1).Length < 3 AndAlso IsNumeric(ReadString.Substring(1)) Then
                    Dim TekiyoInfo As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow
                    ' FirstOrDefault returns Nothing when no row has that Renban. The text is then
                    ' not consumed here.
                    TekiyoInfo = m_ParentForm.ShiwakeInputBaseDataHolder.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(x) x.Renban = CInt(ReadString.Substring(1)))
                    If TekiyoInfo IsNot Nothing Then

                        ' Redraws only when the RensoTekiyo guide is not already shown in invoice
                        ' mode.
                        If m_DrawGuideState <> 0 OrElse Not m_ParentForm.RensoTekiyoGuide.IsInvoiceTokurei Then
                            m_ParentForm.RensoTekiyoGuide.IsInvoiceTokurei = True
                            DrawTekiyoGuide(0)
                        End If
                        ' Passes the row's TokureiName to the host form.
                        m_ParentForm.SetInvoiceTokurei(TekiyoInfo.TokureiName)
                        iCheck = False
                    End If

                End If

            End If

            ' These shortcuts are considered only when the guide search found nothing.
            If Not isSearchSucceeded Then
                '前回の摘要
                If m_isAsteriskInput AndAlso ReadString = "*" Then

                    ' selstart is the caret just after the "*". Raising 0 to 1 keeps selstart - 1
                    ' from going negative in the Substring calls.
                    If selstart = 0 Then selstart = selstart + 1

                    Dim Maekagawa, MaeAtokawa, TekiyoTxt As String
                    Dim HOLD_ShiwakeTekiyo As String

                    Dim SavedSelectStart As Integer = 0
                    HOLD_ShiwakeTekiyo = Me.Text
                    TekiyoTxt = ""

                    str = m_MaeTekiyo 'str:前回摘要

                    If HOLD_ShiwakeTekiyo.Length <> 0 Then
                        ' Me.Text here is the buffer with the "*" already removed, so position
                        ' selstart - 1 is where the "*" stood.
                        Maekagawa = HOLD_ShiwakeTekiyo.Substring(0, selstart - 1)
                    Else
                        Maekagawa = ""
                    End If

                    TekiyoTxt = Maekagawa & str
                    SavedSelectStart = TekiyoTxt.Length

                    ' An empty field gives empty text on both sides, so the result is just the
                    ' previous tekiyo.
                    MaeAtokawa = If(HOLD_ShiwakeTekiyo.Length = 0, "", HOLD_ShiwakeTekiyo.Substring(selstart - 1, HOLD_ShiwakeTekiyo.Length - (selstart - 1)))

                    TekiyoTxt = TekiyoTxt & MaeAtokawa

                    ' The Text setter resets BeforeText, so the inserted text does not count as
                    ' composed input.
                    Me.Text = TekiyoTxt

                    '前後の摘要につなぎ
                    txtTekiyo.SelectionStart = SavedSelectStart

                    ' Keeps the "*" from being restored below.
                    iCheck = False

                End If

                '非定型インボイスが選択された場合

                If ReadString = "+" Then

                    ' A lone "+" switches the RensoTekiyo guide to invoice mode and redraws it.
                    ' The "+" itself is dropped.
                    m_ParentForm.RensoTekiyoGuide.IsInvoiceTokurei = True
                    DrawTekiyoGuide(0)
                    iCheck = False
                End If

            End If

            ' Restores the text and caret from before the removal, and records the reading as
            ' furigana of the kept text.
            If iCheck = True Then
                Me.Text = bufstr
                txtTekiyo.SelectionStart = selstart
                InputFurigana = InputFurigana & ReadString
            End If
            ' The next composition is measured from this text. Clearing the flag lets TextChanging
            ' capture a fresh baseline.
            Me.BeforeText = Me.Text
            isTextChenge = False

            If isTorihikisakiFilter Then
                If m_DrawGuideState = 3 Then
                    If ReadString.Equals("/*") OrElse isTorihikisakiFilterOn Then
                        ' BeginInvoke raises OppenTorihikisakiFilter after this handler has
                        ' returned and the text updates have been applied.
                        Me.BeginInvoke(New MethodInvoker(AddressOf EvantTorihikisakiFilter))
                    End If
                End If
            End If

            Return

        Catch ex As Exception
            ' Errors are reported but not rethrown, so the IME event ends normally. Finally still
            ' clears ReadString.
            UIUtil.ShowErrorMessage("IME入力確定時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'フリガナデータをクリアする。
            ReadString = String.Empty
        End Try
    End Sub
#End Region

#Region "ZaiFwBoxBase Event"
    Private Sub txtTekiyo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.Click
        ' Every txtTekiyo handler in this region re-raises its event with this control as sender.
        ' Host code therefore subscribes to the shadowed events declared at the end of the class,
        ' not to the inner box.
        RaiseEvent Click(Me, e)
    End Sub

    Private Sub txtTekiyo_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.DoubleClick
        RaiseEvent DoubleClick(Me, e)
    End Sub

    Private Sub txtTekiyo_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.Enter
        RaiseEvent Enter(Me, e)

        ' With no recognised guide visible, entering the field shows the RensoTekiyo guide.
        ' Otherwise IsGuideReDraw has already synced m_DrawGuideState to the visible guide.
        If IsGuideReDraw() Then
            DrawTekiyoGuide(0)
        Else
            'もし表示中のガイドが予想したガイドと違うなら
            If m_ParentForm.CurrentImplantGuide IsNot Nothing Then
                ' The visible guide is bound to this control only if no other control holds it.
                If m_ParentForm.CurrentImplantGuide.TargetControl Is Nothing Then
                    '現在の表示されているガイドへのTargetControlをフォーカスを
                    m_ParentForm.CurrentImplantGuide.TargetControl = Me
                End If
            End If
        End If

        ' Furigana search mode types in half-width katakana, and the normal mode types in
        ' hiragana.
        If m_ParentForm.BasicInfoData.M_ZaiBasicInfo.Item(0).TekiyoFuriganaSearchKbn Then
            txtTekiyo.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Else
            txtTekiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        End If

    End Sub

    Private Sub txtTekiyo_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.GotFocus
        RaiseEvent GotFocus(Me, e)
    End Sub

    Private Sub txtTekiyo_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles txtTekiyo.Invalidated
        RaiseEvent Invalidated(Me, e)
    End Sub

    Private Sub txtTekiyo_InvalidInput(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.InvalidInput
        RaiseEvent InvalidInput(Me, e)
    End Sub

    Private Sub txtTekiyo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTekiyo.KeyDown
        ' While a receipt image is shown, Ctrl+PageUp and Ctrl+PageDown are swallowed. The Return
        ' also skips forwarding KeyDown to subscribers.
        If m_ParentForm.IsShownReceiptImage Then
            If e.Control Then
                If e.KeyCode = Keys.PageUp OrElse e.KeyCode = Keys.PageDown Then
                    e.Handled = True
                    Return
                End If
            End If
        End If

        ' KeyData combines the key with its modifiers, so each Case matches one exact combination.
        Select Case e.KeyData
            Case System.Windows.Forms.Keys.Delete
                isKeybordTextChange = True
            Case System.Windows.Forms.Keys.Back
                isKeybordTextChange = True
            Case System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C
                isKeybordTextChange = True
            Case System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X
                isKeybordTextChange = True
            Case System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V
                isKeybordTextChange = True
            Case System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back
                isKeybordTextChange = True
            ' Ctrl+S opens the Torihikisaki guide when the host uses it, then raises the filter
            ' event after the key handling finishes. The keyboard flag is left as it was.
            Case System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S
                If m_ParentForm.UseTorihikiGuide Then
                    If m_DrawGuideState <> 3 Then
                        DrawTekiyoGuide(3)
                    End If
                    Me.BeginInvoke(New MethodInvoker(AddressOf EvantTorihikisakiFilter))
                End If
            Case Else
                ' Any key not listed clears the flag, so it reflects only the latest key.
                isKeybordTextChange = False
        End Select

        RaiseEvent KeyDown(Me, e)

    End Sub

    Private Sub txtTekiyo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtTekiyo.KeyExit
        RaiseEvent KeyExit(Me, e)
    End Sub

    Private Sub txtTekiyo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTekiyo.KeyPress
        RaiseEvent KeyPress(Me, e)
    End Sub

    Private Sub txtTekiyo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTekiyo.KeyUp
        RaiseEvent KeyUp(Me, e)
    End Sub

    Private Sub txtTekiyo_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.Leave
        RaiseEvent Leave(Me, e)
    End Sub

    Private Sub txtTekiyo_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.LostFocus
        RaiseEvent LostFocus(Me, e)
    End Sub

    Private Sub txtTekiyo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTekiyo.MouseDown
        RaiseEvent MouseDown(Me, e)
    End Sub

    Private Sub txtTekiyo_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.MouseEnter
        RaiseEvent MouseEnter(Me, e)
    End Sub

    Private Sub txtTekiyo_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.MouseHover
        RaiseEvent MouseHover(Me, e)
    End Sub

    Private Sub txtTekiyo_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.MouseLeave
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Private Sub txtTekiyo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTekiyo.MouseMove
        RaiseEvent MouseMove(Me, e)
    End Sub

    Private Sub txtTekiyo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTekiyo.MouseUp
        RaiseEvent MouseUp(Me, e)
    End Sub

    Private Sub txtTekiyo_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTekiyo.MouseWheel
        RaiseEvent MouseWheel(Me, e)
    End Sub

    Private Sub txtTekiyo_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles txtTekiyo.Paint
        RaiseEvent Paint(Me, e)
    End Sub

    Private Sub txtTekiyo_ReadOnlyChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.ReadOnlyChanged
        RaiseEvent ReadOnlyChanged(Me, e)
    End Sub

    Private Sub txtTekiyo_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.TextChanged
        RaiseEvent TextChanged(Me, e)
    End Sub

    Private Sub txtTekiyo_TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs) Handles txtTekiyo.TextChanging

        Dim len As Integer
        ' Shift_JIS byte counts make full-width characters count as two bytes against MaxLength.
        Dim en As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")

        '入力文字数チェック
        If Not e.Result = "" Then
            ' Line breaks are not counted. With the default MaxLength of 74, the limit is 72
            ' bytes, for example 36 full-width characters. Cancel rejects the change, but the
            ' baseline tracking below still runs.
            len = en.GetByteCount(Replace(e.Result, vbCrLf, ""))
            If len > (MaxLength - 2) Then
                e.Cancel = True
            End If
        End If

        '2段でなく3段になった時の処理
        Dim lines() As String
        ' Splitting on CR and LF separately makes one CRLF yield three elements. For example, "AB"
        ' & vbCrLf & "CD" gives "AB", "", "CD". More than three elements therefore means more than
        ' one line break.
        lines = e.Result.Split(vbCrLf.ToCharArray)
        '行数チェック
        If lines.Length > 3 Then
            e.Cancel = True
        End If
        '3行の場合、1行目と3行目は全角20文字以内であること
        If lines.Length = 3 Then
            '1行目
            len = en.GetByteCount(lines(0))
            ' With one line break, each of the two text lines may hold half the byte limit. With
            ' MaxLength 74, that is 36 bytes, or 18 full-width characters per line.
            If len > ((MaxLength - 2) / 2) Then
                e.Cancel = True
            End If
            '3行目
            len = en.GetByteCount(lines(2))
            If len > ((MaxLength - 2) / 2) Then
                e.Cancel = True
            End If
        End If


        ' With the IME off, no composition tracking is needed. The current text (before this
        ' change) becomes the baseline. Returning here also skips raising TextChanging.
        If Me.txtTekiyo.ImeMode = System.Windows.Forms.ImeMode.Off Then
            '半角モードの場合フリガナ操作は行わない
            Me.BeforeText = Me.Text
            isTextChenge = False
            Return
        End If

        '入力操作
        If isKeybordTextChange Then

            '文字列の入力中にキーボード操作された場合, Changing後のイベントの文字列をBefore精態の文字列とする。
            Me.BeforeText = e.Result

        ElseIf Not isTextChenge Then

            '文字列のイベントが一度発生する

            If e.Result = "" Then
                ' When the keyboard flag is set, the branch above takes the changed text itself as
                ' BeforeText, so a delete, cut, paste or undo is not counted as composed input.
                ' Otherwise this point is reached only on the first change after a reset, and an
                ' empty result gives an empty baseline.
                Me.BeforeText = ""
            Else
                '入力文字のカウントを求める
                Dim iCount As Integer
                ' iCount is the number of characters inserted, allowing for replaced selections.
                ' For example, "ABCD" with "BC" selected (start 1) changed to "A" & "x" & "D"
                ' gives 3 - (4 - 2) = 1. Remove(1, 1) then leaves a baseline of "AD".
                iCount = e.Result.Length - (Me.txtTekiyo.Text.Length - Me.txtTekiyo.SelectionLength)

                ' A negative count means text was removed rather than inserted, so the baseline is
                ' emptied.
                If iCount < 0 Then
                    Me.BeforeText = ""
                Else
                    '入力文字以外を削除する。
                    Me.BeforeText = e.Result.Remove(txtTekiyo.SelectionStart, iCount)

                End If
            End If

            ' Later TextChanging events of the same composition keep this baseline until
            ' ImeEndComposition or a Text assignment clears the flag.
            isTextChenge = True

        End If

        ' Raised even when the checks above set Cancel, so subscribers see and may override the
        ' decision.
        RaiseEvent TextChanging(Me, e)

    End Sub

    Private Sub txtTekiyo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTekiyo.Validating
        RaiseEvent Validating(Me, e)
    End Sub

    Private Sub txtTekiyo_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtTekiyo.Validated
        RaiseEvent Validated(Me, e)
    End Sub

    Private Sub txtTekiyo_CutEvent() Handles txtTekiyo.CutEvent
        ' Clipboard and undo edits set the same flag as the keys in KeyDown. It stays set until
        ' KeyDown sees an unlisted key.
        isKeybordTextChange = True
    End Sub
    Private Sub txtTekiyo_PasteEvent() Handles txtTekiyo.PasteEvent
        isKeybordTextChange = True
    End Sub

    Private Sub txtTekiyo_UndoEvent() Handles txtTekiyo.UndoEvent
        isKeybordTextChange = True

    End Sub

#End Region

    ''' <summary>
    ''' Steps through the guides in the order 0, 1, 2, then 3 when the Torihikisaki guide is
    ''' enabled, and back to 0. For example, from state 2 without that guide, it goes straight to 0.
    ''' </summary>
    Public Sub DrawNextGuide()
        Select Case m_DrawGuideState
            Case 0
                DrawTekiyoGuide(1)
            Case 1
                DrawTekiyoGuide(2)
            Case 2
                If m_ParentForm.UseTorihikiGuide Then
                    DrawTekiyoGuide(3)
                Else
                    DrawTekiyoGuide(0)
                End If
            Case 3
                DrawTekiyoGuide(0)
        End Select
    End Sub
    Friend Sub SelectGuide(ByVal SelectCode As Object)
        ' Called by the guides when the user picks an entry. It inserts the entry's text at the
        ' caret and raises GuideSelected. A read-only or disabled control ignores the pick.
        If Me.ReadOnly Or Not Me.Enabled Then Return

        ' A string code such as "+5" (IsNumeric accepts the sign) is only passed on through
        ' GuideSelected, and no text is inserted.
        If SelectCode.GetType Is GetType(String) AndAlso SelectCode.ToString.StartsWith("+") AndAlso IsNumeric(SelectCode) Then
            RaiseEvent GuideSelected(SelectCode)
        Else

            Dim HOLD_Tekiyo As String = ""

            Dim HOLD_CursorPos As Integer
            HOLD_CursorPos = txtTekiyo.SelectionStart

            Dim SavedSelectStart As Integer = 0
            Dim Maekagawa As String
            Dim HOLD_ShiwakeTekiyo As String = Me.Text
            Dim Atokawa As String = ""
            Select Case m_DrawGuideState
                ' The text for the pick is looked up in the guide matching m_DrawGuideState. An
                ' unmatched code leaves HOLD_Tekiyo empty, so the field is unchanged but
                ' GuideSelected still fires.
                Case 0
                    Dim _targetKamokuNaibuID As Integer
                    ' The account used for the lookup depends on which side the RensoTekiyo guide
                    ' was opened for.
                    If m_ParentForm.RensoTekiyoGuide.KariKashiClick Then
                        '科目内訳IDが指定されている場合はそれを使用する、なければ仮払側を使う
                        If m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Shitei <> -1 Then
                            _targetKamokuNaibuID = m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Shitei
                        Else
                            _targetKamokuNaibuID = m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Kari
                        End If
                    Else
                        _targetKamokuNaibuID = m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Kashi
                    End If
                    If m_ParentForm.RensoTekiyoGuide.GetSelectRow(CInt(SelectCode), _targetKamokuNaibuID) IsNot Nothing Then
                        HOLD_Tekiyo = m_ParentForm.RensoTekiyoGuide.GetSelectRow(CInt(SelectCode), _targetKamokuNaibuID).Tekiyo
                    End If
                    ' The use count is incremented with the code whether or not a row was found.
                    m_ParentForm.RensoTekiyoGuide.IncrementUseCount(CInt(SelectCode))

                Case 1
                    If m_ParentForm.KeyTekiyoGuide.GetSelectRow_Meisai(CInt(SelectCode)) IsNot Nothing Then
                        HOLD_Tekiyo = m_ParentForm.KeyTekiyoGuide.GetSelectRow_Meisai(CInt(SelectCode)).Tekiyo
                    End If
                    m_ParentForm.KeyTekiyoGuide.IncrementUseCount(CInt(SelectCode))
                Case 2
                    'コードがドラッグしてtxtコントロールに移動した時は一番初めにここを通る
                    If m_ParentForm.CodeTekiyoGuide.GetSelectRow(CStr(SelectCode)) IsNot Nothing Then
                        HOLD_Tekiyo = m_ParentForm.CodeTekiyoGuide.GetSelectRow(CStr(SelectCode)).Tekiyo
                    End If
                Case 3
                    Dim selectRow As CmmTorihikisakiData.M_CmmTorihikisakiRow
                    selectRow = m_ParentForm.TorihikisakiGuide.GetSelectRow(CStr(SelectCode))
                    If selectRow IsNot Nothing Then
                        ' For a Torihikisaki pick, the inserted text is the row's Ryakusho.
                        HOLD_Tekiyo = selectRow.Ryakusho
                    End If
                    m_ParentForm.TorihikisakiGuide.IncrementUseCount(CStr(SelectCode))
            End Select


            ' Inserts at the caret. For example, text "ABC" with caret 2 and tekiyo "XY" becomes
            ' "ABXYC", with the caret at 4.
            Maekagawa = HOLD_ShiwakeTekiyo.Substring(0, HOLD_CursorPos)

            Atokawa = ""

            Maekagawa += HOLD_Tekiyo

            SavedSelectStart = Maekagawa.Length

            Atokawa = Atokawa + HOLD_ShiwakeTekiyo.Substring(HOLD_CursorPos, HOLD_ShiwakeTekiyo.Length - HOLD_CursorPos)

            ' Set before assigning Text, so TextChanging treats the insertion as a keyboard edit
            ' and takes the result as its baseline.
            isKeybordTextChange = True

            Me.Text = Maekagawa + Atokawa
            ' Highlighting is off while the caret is placed and GuideSelected runs, and it is
            ' switched back on afterwards.
            Me.txtTekiyo.HighlightText = False

            Me.txtTekiyo.SelectionStart = SavedSelectStart

            RaiseEvent GuideSelected(SelectCode)

            Me.txtTekiyo.HighlightText = True
        End If

    End Sub
    ''' <summary>
    ''' Interface entry point used by the guides. It delegates to SelectGuide.
    ''' </summary>
    Private Sub IZaiFwSwControlInterface_SelectGuide(ByVal SelectCode As Object) Implements IZaiFwSwControlInterface.SelectGuide
        SelectGuide(SelectCode)
    End Sub

    ''' <summary>
    ''' Shows guide 0 (RensoTekiyo), 1 (KeyTekiyo), 2 (CodeTekiyo) or 3 (Torihikisaki) through the
    ''' host with this control as target, and records the state. Any other value does nothing.
    ''' </summary>
    Private Sub DrawTekiyoGuide(ByVal Value As Integer)
        Select Case Value
            Case 0
                m_ParentForm.DisplayGuide(ZaiFwConst.ImplantGuideNumber.RensoTekiyo, Me, False)
                m_DrawGuideState = 0

                ' TekiyoGuideOpened is raised only if the guide the host now reports as current is
                ' visible.
                If m_ParentForm.CurrentImplantGuide.Visible Then
                    RaiseEvent TekiyoGuideOpened()
                End If
            Case 1
                m_ParentForm.DisplayGuide(ZaiFwConst.ImplantGuideNumber.KeyTekiyo, Me, False)
                m_DrawGuideState = 1

                If m_ParentForm.CurrentImplantGuide.Visible Then
                    RaiseEvent TekiyoGuideOpened()
                End If
            Case 2
                m_ParentForm.DisplayGuide(ZaiFwConst.ImplantGuideNumber.CodeTekiyo, Me, False)
                m_DrawGuideState = 2

                If m_ParentForm.CurrentImplantGuide.Visible Then
                    RaiseEvent TekiyoGuideOpened()
                End If
            Case 3
                m_ParentForm.DisplayGuide(ZaiFwConst.ImplantGuideNumber.Torihikisaki, Me, False)
                m_DrawGuideState = 3

                If m_ParentForm.CurrentImplantGuide.Visible Then
                    RaiseEvent TekiyoGuideOpened()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' 再描画の必要があるか否かを決定する
    ''' </summary>
    Private Function IsGuideReDraw() As Boolean
        '一度も一つのガイドが表示されていなかったら
        If m_ParentForm.CurrentImplantGuide Is Nothing OrElse Not m_ParentForm.CurrentImplantGuide.Visible Then
            ' No guide, or a hidden one, means Enter must draw one. Otherwise the state is taken
            ' from the visible guide's type, so later commands act on the guide actually on
            ' screen.
            Return True
        End If
        'もし現在ガイドの描画状態が分かった場合
        '連想というガイドが開いてたら
        If TypeOf (m_ParentForm.CurrentImplantGuide) Is ZaiFwImplantGuideRensoTekiyo Then
            ' The RensoTekiyo test uses TypeOf, which also matches derived types. The other three
            ' compare exact types.
            m_DrawGuideState = 0
            Return False
        ElseIf m_ParentForm.CurrentImplantGuide.GetType Is GetType(ZaiFwImplantGuideKeyTekiyo) Then
            m_DrawGuideState = 1
            Return False
        ElseIf m_ParentForm.CurrentImplantGuide.GetType Is GetType(ZaiFwImplantGuideCodeTekiyo) Then
            m_DrawGuideState = 2
            Return False
        ElseIf m_ParentForm.CurrentImplantGuide.GetType Is GetType(ZaiFwImplantGuideTorihikisaki) Then
            m_DrawGuideState = 3
            Return False
        Else
            ' An unrecognised guide type leaves the state as it was and asks Enter to draw the
            ' RensoTekiyo guide.
            Return True
        End If
    End Function
#Region " FuriganaString Method "
    ''' <summary>
    ''' Readings of compositions that were kept as text, appended in commit order. It grows until
    ''' ClearFurigana is called.
    ''' </summary>
    Public Function GetFurigana() As String
        Return Me.InputFurigana
    End Function

    Public Function ClearFurigana() As String
        ' The function has no Return, so it yields Nothing. Its effect is emptying the reading
        ' buffer.
        InputFurigana = ""
    End Function


#End Region

#Region " テキスト調査 "
    'エラーを設定する
    Public Sub SetError() Implements IJalnorexErrorControl.SetError
        ' Error display is delegated to the inner box, which also holds the IsError state.
        txtTekiyo.SetError()
    End Sub
    'エラーを設定する
    Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        txtTekiyo.SetError(ErrorCaption, ErrorText)
    End Sub
    'エラーの消去を行う
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        txtTekiyo.ClearError()
    End Sub
#End Region

    ''' <summary>
    ''' Parameterless wrapper so the event can be raised through BeginInvoke with a MethodInvoker.
    ''' </summary>
    Private Sub EvantTorihikisakiFilter()
        RaiseEvent OppenTorihikisakiFilter()
    End Sub

#Region "フォントカラーモード関連"
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            ' The base value is copied to the inner box so that it matches the wrapper. ForeColor
            ' and BackColor below do the same.
            MyBase.Font = value
            Me.txtTekiyo.Font = MyBase.Font
        End Set
    End Property

    <DefaultValue(GetType(Color), "WindowText")>
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.ForeColor = value
            Me.txtTekiyo.ForeColor = MyBase.ForeColor
        End Set
    End Property

    <DefaultValue(GetType(Color), "Window")>
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.BackColor = value
            Me.txtTekiyo.BackColor = MyBase.BackColor
        End Set
    End Property

    <Category("Jalnorex"), DefaultValue(False), Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。")> _
    Public Shadows Property [ReadOnly]() As Boolean
        Get
            ' ReadOnly lives on the inner box. ImeEndComposition and SelectGuide check it before
            ' changing text.
            Return txtTekiyo.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            txtTekiyo.ReadOnly = value
        End Set
    End Property
#End Region

#Region "入力制御プロパティ"
    <Browsable(True), DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Overrides Property Text() As String
        Get
            Return txtTekiyo.Text
        End Get
        Set(ByVal NewText As String)
            ' Assigning text from code resets the composition baseline, so the next IME commit is
            ' measured from the new text.
            txtTekiyo.Text = NewText
            Me.BeforeText = txtTekiyo.Text
            isTextChenge = False
        End Set
    End Property

    ''' <summary>
    ''' DefaultValue only informs the designer. The value set on the inner box is the limit that
    ''' TextChanging checks.
    ''' </summary>
    <DefaultValue(74)>
    Property MaxLength() As Integer
        Get
            Return txtTekiyo.MaxLength
        End Get
        Set(ByVal NewMaxLength As Integer)
            txtTekiyo.MaxLength = NewMaxLength
        End Set
    End Property

    <Category("Jalnorex"), Description("ガイド内のデータセットを取得または設定します"), DefaultValue("")> _
    Public Property DBValue() As Object
        Get
            Return txtTekiyo.DBValue
        End Get
        Set(ByVal Value As Object)
            ' Like Text, a new DBValue resets the composition baseline.
            txtTekiyo.DBValue = Value
            Me.BeforeText = txtTekiyo.Text
            isTextChenge = False
        End Set
    End Property
#End Region

#Region "表示制御"
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible), Category("表示"), Browsable(True), DefaultValue(GetType(System.Drawing.Color), "WindowFrame")> _
    Public Property SingleBorderColor() As System.Drawing.Color
        Get
            Return txtTekiyo.SingleBorderColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtTekiyo.SingleBorderColor = value
            ' SteelBlue turns the glow effect off, and any other border color turns it on.
            If value = Drawing.Color.SteelBlue Then
                txtTekiyo.ControlEffect = ControlEffect.None
            Else
                txtTekiyo.ControlEffect = ControlEffect.Glow
            End If
        End Set
    End Property

    <Description("コントロールの境界線の種類を取得または設定します。"), DefaultValue(GetType(BorderStyle), "FixedSingle"), Category("表示")> _
    Public Shadows Property BorderStyle() As BorderStyle
        Get
            Return Me.txtTekiyo.BorderStyle
        End Get
        Set(ByVal value As BorderStyle)
            Me.txtTekiyo.BorderStyle = value
        End Set
    End Property

#End Region

#Region "ガイド連動プロパティ"

    <Browsable(False)>
    Public Property KamokuNaibuID_Kari() As Integer
        Get
            ' In design mode, the getter returns Nothing, which is 0 for Integer and Nothing for
            ' String. At run time it reads the RensoTekiyoGuide directly. The setters of this and
            ' the following properties silently skip when there is no host form.
            If DesignMode Then
                Return Nothing
            Else
                Return m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Kari
            End If
        End Get
        Set(ByVal value As Integer)
            If DesignMode Then Return
            If m_ParentForm Is Nothing Then Return
            m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Kari = value
        End Set
    End Property

    <Browsable(False)>
    Public Property KamokuName_Kari() As String
        Get
            If DesignMode Then
                Return Nothing
            Else
                Return m_ParentForm.RensoTekiyoGuide.KamokuName_Kari
            End If
        End Get
        Set(ByVal value As String)
            If DesignMode Then Return
            If m_ParentForm Is Nothing Then Return
            m_ParentForm.RensoTekiyoGuide.KamokuName_Kari = value
        End Set
    End Property

    <Browsable(False)>
    Public Property KamokuNaibuID_Kashi() As Integer
        Get
            If DesignMode Then
                Return Nothing
            Else
                Return m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Kashi
            End If
        End Get
        Set(ByVal value As Integer)
            If DesignMode Then Return
            If m_ParentForm Is Nothing Then Return
            m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Kashi = value
        End Set
    End Property

    <Browsable(False)>
    Public Property KamokuName_Kashi() As String
        Get
            If DesignMode Then
                Return Nothing
            Else
                Return m_ParentForm.RensoTekiyoGuide.kamokuname_kashi
            End If
        End Get
        Set(ByVal value As String)
            If DesignMode Then Return
            If m_ParentForm Is Nothing Then Return
            m_ParentForm.RensoTekiyoGuide.kamokuname_kashi = value
        End Set
    End Property

    <Browsable(False)>
    Public Property KamokuNaibuID_Shitei() As Integer
        Get
            If DesignMode Then
                Return Nothing
            Else
                Return m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Shitei
            End If
        End Get
        Set(ByVal value As Integer)
            If DesignMode Then Return
            If m_ParentForm Is Nothing Then Return
            m_ParentForm.RensoTekiyoGuide.KamokuNaibuID_Shitei = value
        End Set
    End Property

    <Browsable(False)>
    Public Property KamokuName_Shitei() As String
        Get
            If DesignMode Then
                Return Nothing
            Else
                Return m_ParentForm.RensoTekiyoGuide.KamokuName_Shitei
            End If
        End Get
        Set(ByVal value As String)
            If DesignMode Then Return
            If m_ParentForm Is Nothing Then Return
            m_ParentForm.RensoTekiyoGuide.KamokuName_Shitei = value
        End Set
    End Property

    <Browsable(False)>
    Public Property Modified() As Boolean
        Get
            ' Passed straight through to the inner box.
            Return Me.txtTekiyo.Modified
        End Get
        Set(ByVal Value As Boolean)
            Me.txtTekiyo.Modified = Value
        End Set
    End Property

    Public ReadOnly Property IsError() As Boolean Implements IJalnorexErrorControl.IsError
        Get
            Return txtTekiyo.IsError
        End Get
    End Property

#End Region

    Public Property IsShowGuide() As Boolean Implements IZaiFwSwControlInterface.IsShowGuide
        Get
            Return m_IsShowGuide
        End Get
        Set(ByVal Value As Boolean)
            m_IsShowGuide = Value
        End Set
    End Property

    ''' <summary>
    ''' Enables the lone "*" shortcut that inserts MaeTekiyo.
    ''' </summary>
    <DefaultValue(False)>
    Public Property IsAsteriskInput() As Boolean
        Get
            Return m_isAsteriskInput
        End Get
        Set(ByVal value As Boolean)
            m_isAsteriskInput = value
        End Set
    End Property

    ''' <summary>
    ''' Enables the "*" plus digits shortcut that selects an account for the RensoTekiyo guide.
    ''' </summary>
    <DefaultValue(True), Description("他科目の連想摘要ガイドの表示を行うかを取得または設定します。")> _
    Public Property IsRensoTekiyoShiteiKamoku() As Boolean
        Get
            Return m_isRensoTekiyoShiteiKamoku
        End Get
        Set(ByVal value As Boolean)
            m_isRensoTekiyoShiteiKamoku = value
        End Set
    End Property

    ''' <summary>
    ''' Text inserted by the lone "*" shortcut. It is set by the host.
    ''' </summary>
    Public Property MaeTekiyo() As String
        Get
            Return m_MaeTekiyo
        End Get
        Set(ByVal value As String)
            m_MaeTekiyo = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "Window")> _
    Public Property FocusBackColor() As System.Drawing.Color
        Get
            ' These color properties are stored on the inner box only.
            Return txtTekiyo.FocusBackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtTekiyo.FocusBackColor = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "Black")> _
    Public Property FocusForeColor() As System.Drawing.Color
        Get
            Return txtTekiyo.FocusForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtTekiyo.FocusForeColor = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "Control")> _
    Public Property DisabledBackColor() As System.Drawing.Color
        Get
            Return txtTekiyo.DisabledBackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtTekiyo.DisabledBackColor = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "GrayText")> _
    Public Property DisabledForeColor() As System.Drawing.Color
        Get
            Return txtTekiyo.DisabledForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            txtTekiyo.DisabledForeColor = value
        End Set
    End Property

#Region "ZaiFwBoxBase Event"
    ''' <summary>
    ''' These shadow the base control's events and are raised by the txtTekiyo handlers above, with
    ''' this control as sender.
    ''' </summary>
    Public Shadows Event [Click](ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)

    Public Shadows Event InvalidInput(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    Public Shadows Event KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)

    Public Shadows Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    Public Shadows Event KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    Public Shadows Event Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Public Shadows Event MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Public Shadows Event MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Public Shadows Event MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Public Shadows Event Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    Public Shadows Event ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Shadows Event TextChanging(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.TextChangingEventArgs)

    Public Shadows Event Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    Public Shadows Event Validated(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

    ''' <summary>
    ''' Raised by SelectGuide with the picked code, after the text has been inserted (or without
    ''' insertion for "+" codes).
    ''' </summary>
    Public Event GuideSelected(ByVal SelectCode As Object)

    ''' <summary>
    ''' WithEvents lets the ResultString handler above bind with Handles Furigana.ResultString.
    ''' </summary>
    Friend WithEvents Furigana As New GrapeCity.Win.Input.Ime

    ''' <summary>
    ''' Raised by DrawTekiyoGuide when the guide it displayed is visible.
    ''' </summary>
    Public Event TekiyoGuideOpened()

    Public Event OppenTorihikisakiFilter()

End Class
