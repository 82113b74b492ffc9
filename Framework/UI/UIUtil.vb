' Shows messages and holds shared screen helpers. ID-based calls look up text through
' MessageCatalog, which caches gateway reads per ID, fill {key} placeholders in BuildMessageText,
' and pick buttons and icon from markers in the ID through GetKind. String-based calls go straight
' to ShowBox. Every dialog opened here, including the check-box form and ChoiceDialog, runs
' through ReturningFocus, which records the focused control before the dialog opens and gives
' focus back after it closes. Results are converted to MessageDialogResult2 by ToResult2, or, for
' custom buttons, by codes built from FastDialogResult1. The rest are independent helpers for
' sheets, combo editors, control state, taskbar IDs and byte lengths.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>ShowMessage2 系の結果(標準の Yes/No のほか、メッセージ固有の選択肢)</summary>
    Public Enum MessageDialogResult2
        ''' <summary>
        ''' OK, Cancel, Yes and No have the same numeric values as the matching DialogResult
        ''' members, but ToResult2 still maps them one by one.
        ''' </summary>
        None = 0
        OK = 1
        Cancel = 2
        Yes = 6
        No = 7
        Yes2 = 101
        Yes3 = 102
        ShohizeiCancel = 103
        ''' <summary>
        ''' ShowCustomButtonMessage2 returns this value for the first button slot and adds 1000 per
        ''' later slot, so values such as 1104 have no named member.
        ''' </summary>
        FastDialogResult1 = 104
        SHISEN_COMPARE_ARI = 105
    End Enum

    ''' <summary>メッセージの表示サイズ</summary>
    Public Enum OutputSize
        Normal = 0
        Big = 1
        Small = 2
        ''' <summary>
        ''' S carries the same value 2 as Small, so the two compare equal.
        ''' </summary>
        S = Small
    End Enum

    ''' <summary>メッセージ表示時に初期フォーカスを置くボタン</summary>
    Public Enum MessageButtonInitFocus
        ''' <summary>
        ''' Only No and Cancel move the default button in ShowConfirmMessage2; every other member
        ''' leaves Button1 as the default.
        ''' </summary>
        [Default] = 0
        Yes = 1
        No = 2
        Cancel = 3
        ''' <summary>どのボタンにも初期フォーカスを置かない</summary>
        NoneFocus = 4
        Close = 5
    End Enum

    ''' <summary>
    ''' 画面共通の処理(メッセージ表示ほか)
    ''' </summary>
    Public NotInheritable Class UIUtil

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Used as the title of the boxes and forms in this class; ChoiceDialog writes the same
        ''' literal on its own.
        ''' </summary>
        Private Const Caption As String = "財務会計"

#Region "メッセージID によるメッセージ"

        ''' <summary>
        ''' メッセージID のメッセージ文を組み立てます。
        ''' 引数は「置換キー, 値」の組か MessageParameter(置換キーと値)で渡され、メッセージ文中の {キー} を値に置き換えます。
        ''' メッセージ文の登録がないときは、メッセージID と値を並べて表示します。
        ''' </summary>
        Public Shared Function BuildMessageText(ByVal messageID As String, ByVal args() As Object) As String
            ' Nothing here means the ID has no registered text, or the ID is empty. That choice
            ' decides between placeholder substitution and the "[ID]" fallback listing below.
            Dim text As String = MessageCatalog.GetText(messageID)
            Dim values As New List(Of String)()
            Dim pairs As New List(Of KeyValuePair(Of String, String))()
            If args IsNot Nothing Then
                Dim i As Integer = 0
                While i < args.Length
                    ' A MessageParameter takes one slot; anything else is a key whose value is the
                    ' next slot. For example, {"name", "A", p, "count", 3} gives the pairs (name,
                    ' A), (p.Parameter, p.ChangeString) and (count, "3"). A trailing key with no
                    ' value gets "".
                    Dim p As MessageParameter = TryCast(args(i), MessageParameter)
                    If p IsNot Nothing Then
                        pairs.Add(New KeyValuePair(Of String, String)(If(p.Parameter, ""), If(p.ChangeString, "")))
                        i += 1
                    Else
                        pairs.Add(New KeyValuePair(Of String, String)(If(args(i), "").ToString(), If(i + 1 < args.Length AndAlso args(i + 1) IsNot Nothing, args(i + 1).ToString(), "")))
                        i += 2
                    End If
                End While
            End If
            For Each pair As KeyValuePair(Of String, String) In pairs
                Dim key As String = pair.Key
                Dim value As String = pair.Value
                ' Fully empty pairs are dropped, such as the unused slots that the
                ' optional-argument overload sends.
                If key = "" AndAlso value = "" Then Continue For
                ' With the text "Saved {name}" and the pair (name, A), the result is "Saved A". A
                ' key that is missing from the text changes nothing. Value-only pairs go to
                ' values, which is read only when the text is Nothing.
                If text IsNot Nothing AndAlso key <> "" Then
                    text = text.Replace("{" & key & "}", value)
                ElseIf value <> "" Then
                    values.Add(If(key = "", value, key & "=" & value))
                End If
            Next
            ' For an unregistered ID "X_Err_1" with (name, A) and ("", B), the result is
            ' "[X_Err_1]", then "name=A", then "B", each on its own line.
            If text Is Nothing Then
                text = "[" & messageID & "]"
                If values.Count > 0 Then text &= Environment.NewLine & String.Join(Environment.NewLine, values)
            End If
            Return text
        End Function

        ''' <summary>メッセージID の種類(_Err_/_Con_/_War_/_Inf_)からボタンとアイコンを決めます</summary>
        Private Shared Sub GetKind(ByVal messageID As String, ByRef buttons As MessageBoxButtons, ByRef icon As MessageBoxIcon)
            ' A Nothing ID becomes "", which falls through to OK with the information icon.
            Dim id As String = If(messageID, "")
            ' _Con_ is tested first, so an ID containing both _Con_ and _Err_ gets Yes/No buttons.
            ' The tests ignore case, so "_con_" also counts.
            If id.IndexOf("_Con_", StringComparison.OrdinalIgnoreCase) >= 0 Then
                buttons = MessageBoxButtons.YesNo : icon = MessageBoxIcon.Question
            ElseIf id.IndexOf("_War_", StringComparison.OrdinalIgnoreCase) >= 0 OrElse id.IndexOf("_Wan_", StringComparison.OrdinalIgnoreCase) >= 0 Then
                buttons = MessageBoxButtons.OK : icon = MessageBoxIcon.Warning
            ElseIf id.IndexOf("_Err_", StringComparison.OrdinalIgnoreCase) >= 0 Then
                buttons = MessageBoxButtons.OK : icon = MessageBoxIcon.Error
            Else
                buttons = MessageBoxButtons.OK : icon = MessageBoxIcon.Information
            End If
        End Sub

        ''' <summary>メッセージID のメッセージを表示します</summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="messageID">メッセージID</param>
        ''' <param name="args">置換キーと値の組</param>
        Public Shared Function ShowMessage(ByVal userContext As UserContextData, ByVal messageID As String, ByVal ParamArray args() As Object) As DialogResult
            Dim buttons As MessageBoxButtons
            Dim icon As MessageBoxIcon
            ' GetKind fills buttons and icon through ByRef. The raw DialogResult is returned: Yes
            ' or No for confirm IDs, and OK otherwise.
            GetKind(messageID, buttons, icon)
            Return ShowBox(BuildMessageText(messageID, args), Caption, buttons, icon)
        End Function

        ''' <summary>
        ''' メッセージID のメッセージを、置換キーと値の組(最大3組、省略可)で表示します(ParamArray の形と同じです。
        ''' 引数を省略して書く呼び出し元のため)
        ''' </summary>
        Public Shared Function ShowMessage(ByVal userContext As UserContextData, ByVal messageID As String,
                                           Optional ByVal key1 As String = "", Optional ByVal value1 As String = "",
                                           Optional ByVal key2 As String = "", Optional ByVal value2 As String = "",
                                           Optional ByVal key3 As String = "", Optional ByVal value3 As String = "") As DialogResult
            ' The six strings travel as one Object array and reach the ParamArray overload. Empty
            ' pairs are skipped, so ShowMessage(ctx, id, "name", "A") fills only {name}.
            Return ShowMessage(userContext, messageID, New Object() {key1, value1, key2, value2, key3, value3})
        End Function

        ''' <summary>
        ''' メッセージID のメッセージを、「今後このメッセージを表示しない」のチェックボックス付きで表示します。
        ''' 押されたボタンとチェックの状態を返します。
        ''' </summary>
        ''' <param name="parameters">置換キーと値の組(なければ Nothing)</param>
        ''' <param name="showCheckBox">チェックボックスを出すか</param>
        Public Shared Function ShowMessage(ByVal userContext As UserContextData, ByVal messageID As String, ByVal parameters As Object(), ByVal showCheckBox As Boolean) As MessageInfoResultData
            Dim buttons As MessageBoxButtons
            Dim icon As MessageBoxIcon
            GetKind(messageID, buttons, icon)
            ' A hand-built form is used here because MessageBox offers no check box.
            Dim result As New MessageInfoResultData()
            Using f As New Form()
                f.Text = Caption
                f.FormBorderStyle = FormBorderStyle.FixedDialog
                f.StartPosition = FormStartPosition.CenterParent
                f.MinimizeBox = False : f.MaximizeBox = False
                ' A Nothing parameters argument becomes an empty array, so the label shows the
                ' catalog text unchanged, or "[ID]".
                Dim lbl As New Label() With {.Text = BuildMessageText(messageID, If(parameters, New Object() {})), .AutoSize = False}
                lbl.SetBounds(12, 12, 420, 80)
                f.Controls.Add(lbl)
                ' The check box is created even when hidden; IsCheckBox reads its state only when
                ' it was shown.
                Dim chk As New CheckBox() With {.Text = "今後このメッセージを表示しない", .AutoSize = True, .Visible = showCheckBox}
                chk.Location = New Point(12, 96)
                f.Controls.Add(chk)
                Dim results As DialogResult()
                Select Case buttons
                    Case MessageBoxButtons.YesNo : results = {DialogResult.Yes, DialogResult.No}
                    Case MessageBoxButtons.YesNoCancel : results = {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                    Case MessageBoxButtons.OKCancel : results = {DialogResult.OK, DialogResult.Cancel}
                    Case Else : results = {DialogResult.OK}
                End Select
                ' Each result becomes one button labelled with its enum name, such as "Yes" or
                ' "No". The buttons sit 96 px apart from x = 12, so a Yes/No pair lands at 12 and
                ' 108.
                Dim x As Integer = 12
                For Each r As DialogResult In results
                    ' Setting Button.DialogResult makes a click close the modal form with that
                    ' value; closing the form from the title bar gives Cancel.
                    Dim btn As New Button() With {.Text = r.ToString(), .DialogResult = r}
                    btn.SetBounds(x, 124, 90, 28)
                    f.Controls.Add(btn)
                    x += 96
                Next
                f.ClientSize = New Size(444, 164)
                ' ShowDialog is passed as a delegate so that ReturningFocus can record the focus
                ' before the form opens and restore it afterwards.
                result.DialogResult = ReturningFocus(AddressOf f.ShowDialog)
                result.IsCheckBox = showCheckBox AndAlso chk.Checked
            End Using
            Return result
        End Function

        ''' <summary>メッセージID のメッセージを大きな表示で出します</summary>
        Public Shared Function ShowBigMessage(ByVal userContext As UserContextData, ByVal messageID As String, ByVal ParamArray args() As Object) As DialogResult
            ' Delegates to the ParamArray ShowMessage, so text, buttons and icon are chosen
            ' exactly as there.
            Return ShowMessage(userContext, messageID, args)
        End Function

        ''' <summary>
        ''' メッセージID のメッセージを表示し、MessageDialogResult2 で結果を返します。
        ''' </summary>
        Public Shared Function ShowMessage2(ByVal userContext As UserContextData, ByVal messageID As String, ByVal ParamArray args() As Object) As MessageDialogResult2
            Dim text As String = BuildMessageText(messageID, args)
            Dim buttons As MessageBoxButtons
            Dim icon As MessageBoxIcon
            GetKind(messageID, buttons, icon)
            ' Yes, No, OK and Cancel map to the same-named members; any other DialogResult becomes
            ' None.
            Return ToResult2(ShowBox(text, Caption, buttons, icon))
        End Function

#End Region

#Region "文字列によるメッセージ"

        Public Shared Function ShowErrorMessage(ByVal message As String, ByVal ex As Exception,
                                                Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                                Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Error,
                                                Optional ByVal writeLog As Boolean = True) As DialogResult
            ' A Nothing message becomes "", so only the exception text shows.
            Dim sb As New StringBuilder(If(message, ""))
            If ex IsNot Nothing Then
                ' With the message "Save failed" and ex.Message "Disk full", the box shows "Save
                ' failed", a blank line, then "Disk full". The full ex.ToString() with its stack
                ' trace goes only to Trace.
                sb.AppendLine().AppendLine().Append(ex.Message)
                If writeLog Then Trace.WriteLine(message & Environment.NewLine & ex.ToString())
            End If
            Return ShowBox(sb.ToString(), Caption, buttons, icon)
        End Function

        Public Shared Function ShowErrorMessage(ByVal message As String,
                                                Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                                Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Error,
                                                Optional ByVal writeLog As Boolean = True) As DialogResult
            ' Shows the message as given, with no Trace output.
            Return ShowBox(If(message, ""), Caption, buttons, icon)
        End Function

        Public Shared Function ShowInfomationMessage(ByVal message As String,
                                                     Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                                     Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Information,
                                                     Optional ByVal writeLog As Boolean = False) As DialogResult
            Return ShowBox(If(message, ""), Caption, buttons, icon)
        End Function

        Public Shared Function ShowWarningMessage(ByVal message As String, ByVal ex As Exception,
                                                  Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                                  Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Warning,
                                                  Optional ByVal writeLog As Boolean = True) As DialogResult
            ' Same text layout and logging as ShowErrorMessage, but with the warning icon by
            ' default; writeLog defaults to True in this overload.
            Return ShowErrorMessage(message, ex, buttons, icon, writeLog)
        End Function

        Public Shared Function ShowWarningMessage(ByVal message As String,
                                                  Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                                  Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Warning,
                                                  Optional ByVal writeLog As Boolean = False) As DialogResult
            Return ShowBox(If(message, ""), Caption, buttons, icon)
        End Function

        Public Shared Function ShowConfirmMessage(ByVal message As String,
                                                  Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.YesNo,
                                                  Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Question,
                                                  Optional ByVal writeLog As Boolean = False) As DialogResult
            ' Defaults to Yes/No with the question icon and returns the raw DialogResult.
            Return ShowBox(If(message, ""), Caption, buttons, icon)
        End Function

        Public Shared Function ShowConfirmMessage2(ByVal userContext As UserContextData, ByVal message As String,
                                                   Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.YesNo,
                                                   Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Question,
                                                   Optional ByVal writeLog As Boolean = False,
                                                   Optional ByVal size As OutputSize = OutputSize.Normal,
                                                   Optional ByVal initFocus As MessageButtonInitFocus = MessageButtonInitFocus.Default,
                                                   Optional ByVal topMost As Boolean = False) As MessageDialogResult2
            ' Example: initFocus No with YesNo gives Button2, the No button. Cancel with YesNo
            ' stays Button1, because only YesNoCancel has a third button.
            Dim def As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1
            If initFocus = MessageButtonInitFocus.No AndAlso (buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel) Then def = MessageBoxDefaultButton.Button2
            If initFocus = MessageButtonInitFocus.Cancel AndAlso buttons = MessageBoxButtons.YesNoCancel Then def = MessageBoxDefaultButton.Button3
            Return ToResult2(ShowBox(If(message, ""), Caption, buttons, icon, def))
        End Function

        Public Shared Function ShowWarningMessage2(ByVal userContext As UserContextData, ByVal message As String,
                                                   Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                                   Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.Warning,
                                                   Optional ByVal writeLog As Boolean = False,
                                                   Optional ByVal size As OutputSize = OutputSize.Normal,
                                                   Optional ByVal initFocus As MessageButtonInitFocus = MessageButtonInitFocus.Default,
                                                   Optional ByVal topMost As Boolean = False) As MessageDialogResult2
            ' Same logic as ShowConfirmMessage2, but with OK and the warning icon as defaults.
            Return ShowConfirmMessage2(userContext, message, buttons, icon, writeLog, size, initFocus, topMost)
        End Function

        ''' <summary>
        ''' 文字を指定したボタン(空文字のボタンは出しません)を並べたメッセージを表示します。
        ''' 1 番目のボタンは FastDialogResult1、n 番目は FastDialogResult1 + (n - 1) * 1000 を返し、
        ''' ボタンを押さずに閉じたときは defaultResult を返します。
        ''' </summary>
        Public Shared Function ShowCustomButtonMessage2(ByVal userContext As UserContextData, ByVal caption As String, ByVal message As String,
                                                        ByVal icon As MessageBoxIcon, ByVal writeLog As Boolean, ByVal size As OutputSize,
                                                        ByVal button1 As String, ByVal button2 As String, ByVal button3 As String, ByVal button4 As String,
                                                        ByVal button5 As String, ByVal button6 As String, ByVal button7 As String, ByVal button8 As String,
                                                        ByVal button9 As String, ByVal button10 As String, ByVal button11 As String, ByVal button12 As String,
                                                        ByVal defaultResult As MessageDialogResult2, ByVal initFocus As MessageButtonInitFocus,
                                                        ByVal topMost As Boolean) As MessageDialogResult2
            ' Slots keep their position even when empty. Button1 "A", button2 "" and button3 "C"
            ' give the codes 104 and 104 + 2 × 1000 = 2104, so the code follows the slot, not the
            ' count of shown buttons.
            Dim texts As String() = {button1, button2, button3, button4, button5, button6, button7, button8, button9, button10, button11, button12}
            Dim choices As New List(Of KeyValuePair(Of MessageDialogResult2, String))()
            For i As Integer = 0 To texts.Length - 1
                If Not String.IsNullOrEmpty(texts(i)) Then
                    ' CType onto the enum accepts these unnamed values.
                    choices.Add(New KeyValuePair(Of MessageDialogResult2, String)(CType(MessageDialogResult2.FastDialogResult1 + i * 1000, MessageDialogResult2), texts(i)))
                End If
            Next
            ' ChoiceDialog returns Cancel (2) when it is closed without a click. Cancel is never
            ' one of the generated codes, so the check that follows turns it into defaultResult.
            Dim r As MessageDialogResult2 = ChoiceDialog.Show(If(message, ""), icon, choices)
            If Not choices.Any(Function(c) c.Key = r) Then Return defaultResult
            Return r
        End Function

        ''' <summary>複数行シートのセル(レコード・列・行)の値</summary>
        Public Shared Function GetSheetValue(ByVal sheet As GrapeCity.Win.ElTabelle.MultiRowSheet, ByVal mRow As Integer, ByVal column As Integer, ByVal row As Integer) As Object
            ' The indexer takes record, column and row in that order, matching the parameter
            ' order.
            Return sheet(mRow, column, row).Value
        End Function

        ''' <summary>複数行シートのセル(レコード・列・行)に値を設定します</summary>
        Public Shared Sub SetSheetValue(ByVal sheet As GrapeCity.Win.ElTabelle.MultiRowSheet, ByVal mRow As Integer, ByVal column As Integer, ByVal row As Integer, ByVal value As Object)
            sheet(mRow, column, row).Value = value
        End Sub

        ''' <summary>セルの値</summary>
        Public Shared Function GetCellValue(ByVal cell As GrapeCity.Win.ElTabelle.Cell) As Object
            Return If(cell Is Nothing, Nothing, cell.Value)
        End Function

        ''' <summary>選択入力欄に値を選ばせます(値が Nothing/DBNull なら defaultValue)</summary>
        Public Shared Sub SetValue(ByVal combo As JalnorexComboEditor, ByVal value As Object, ByVal defaultValue As Object)
            ' Nothing and DBNull.Value both select defaultValue, so a database null shows the
            ' default choice.
            combo.Value = If(value Is Nothing OrElse IsDBNull(value), defaultValue, value)
        End Sub

        ''' <summary>選択入力欄で選ばれている値(SetValue の逆)</summary>
        Public Shared Function GetValue(ByVal combo As JalnorexComboEditor) As Object
            ' The selected ComboItem's Value is used first; when nothing is selected, or the item
            ' is not a ComboItem, combo.Value is returned.
            Dim item As GrapeCity.Win.Input.ComboItem = TryCast(combo.SelectedItem, GrapeCity.Win.Input.ComboItem)
            Return If(item IsNot Nothing, item.Value, combo.Value)
        End Function

        ''' <summary>MessageBox.Show, giving the focus back afterwards (ReturningFocus)</summary>
        Private Shared Function ShowBox(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon,
                                        Optional ByVal def As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
            ' All MessageBox calls in this class pass through here, so each one gets the focus
            ' handling. The default button is Button1 unless def is given.
            Return ReturningFocus(Function() MessageBox.Show(text, caption, buttons, icon, def))
        End Function

        ''' <summary>
        ''' Shows a modal window (show); when it has closed and no control has the focus (Mono gives it back to none), the
        ''' active control of the screen (the form with the focus, else the last one shown) gets it again, as on Windows, so
        ''' the screen's keys (F9, F12 ...) reach the screen again.
        ''' </summary>
        Public Shared Function ReturningFocus(ByVal show As Func(Of DialogResult)) As DialogResult
            ' The snapshot must be taken before show runs, because the modal dialog holds the
            ' focus while it is open. Only visible, undisposed forms are considered.
            Dim forms As Form() = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not f.IsDisposed).ToArray()
            ' Takes the form containing the focus, otherwise the last open form, then drills to
            ' its innermost active control. With no forms open this is Nothing and nothing is
            ' restored.
            Dim focused As Control = InnermostActiveControl(If(forms.FirstOrDefault(Function(f) f.ContainsFocus), forms.LastOrDefault()))
            Try
                ' Runs inside Try/Finally, so focus is restored even when show throws.
                Return show()
            Finally
                ' Focus is given back only when no open form holds it, so a form that took the
                ' focus during or after the dialog keeps it. A disposed, hidden or disabled
                ' control is left alone.
                If focused IsNot Nothing AndAlso Not focused.IsDisposed AndAlso focused.CanFocus AndAlso
                   Not Application.OpenForms.Cast(Of Form)().Any(Function(f) f.ContainsFocus) Then focused.Focus()
            End Try
        End Function

        ''' <summary>The control itself or, where it is a container with an active control, the innermost active control down from it</summary>
        Friend Shared Function InnermostActiveControl(ByVal control As Control) As Control
            ' For Nothing the loop does not run and Nothing is returned. Nested containers, such
            ' as a form holding a user control, are followed level by level.
            While TypeOf control Is ContainerControl AndAlso DirectCast(control, ContainerControl).ActiveControl IsNot Nothing
                control = DirectCast(control, ContainerControl).ActiveControl
            End While
            Return control
        End Function

        Private Shared Function ToResult2(ByVal r As DialogResult) As MessageDialogResult2
            Select Case r
                Case DialogResult.Yes : Return MessageDialogResult2.Yes
                Case DialogResult.No : Return MessageDialogResult2.No
                Case DialogResult.OK : Return MessageDialogResult2.OK
                Case DialogResult.Cancel : Return MessageDialogResult2.Cancel
                ' Abort, Retry, Ignore and None all become None.
                Case Else : Return MessageDialogResult2.None
            End Select
        End Function

#End Region

        ''' <summary>結果表示の入力欄の状態</summary>
        Public Enum TextState
            ''' <summary>読み取り専用(背景をコントロール色に)</summary>
            [ReadOnly]
            ''' <summary>控えめ(文字を灰色に)</summary>
            Low
        End Enum

        ''' <summary>結果表示の入力欄を指定の状態にします</summary>
        Public Shared Sub SetResultTextState(ByVal target As Control, ByVal state As TextState)
            ' A Nothing target is ignored.
            If target Is Nothing Then Return
            Select Case state
                ' ReadOnly is set only on TextBoxBase controls; other controls only leave the tab
                ' order and get the control background colour.
                Case TextState.ReadOnly
                    Dim box As TextBoxBase = TryCast(target, TextBoxBase)
                    If box IsNot Nothing Then box.ReadOnly = True
                    target.TabStop = False
                    target.BackColor = SystemColors.Control
                ' Only the text colour changes. Neither branch undoes the other, so calling Low
                ' after ReadOnly leaves both effects in place.
                Case TextState.Low
                    target.ForeColor = SystemColors.GrayText
            End Select
        End Sub

        ''' <summary>
        ''' タスクバーで画面をまとめる ID を付けます。ID は Windows のシェルのウィンドウ属性で、それのない環境では
        ''' 画面は自分のタスクバー項目のままです(何もしません)。
        ''' </summary>
        Public Shared Sub SetTaskBarID(ByVal target As Form, ByVal userContext As UserContextData, ByVal id As Object)
        End Sub

        ''' <summary>ウィンドウ(ハンドル)にタスクバーで画面をまとめる ID を付けます(それのない環境では何もしません)</summary>
        Public Shared Sub SetTaskBarID(ByVal handle As IntPtr, ByVal appUserModelID As String, ByVal id As Object)
        End Sub

        ''' <summary>タスクバーで画面をまとめる ID(サブシステム・バージョン・顧問先・過年度の別ごと)</summary>
        Public Shared Function GetAppUserModelID(ByVal subSystemID As String, ByVal subSystemVersion As Object, ByVal naibuID As Integer, ByVal isKanendo As Boolean) As String
            ' Example: ("X", 3, 15, True) gives "Jalnorex.X.3.15.Kanendo", and with False it gives
            ' "Jalnorex.X.3.15". A Nothing version formats as empty.
            Return String.Format("Jalnorex.{0}.{1}.{2}{3}", subSystemID, subSystemVersion, naibuID, If(isKanendo, ".Kanendo", ""))
        End Function

        ''' <summary>別の画面を共通の方法(FormController)で開きます</summary>
        ''' <param name="subSystemID">サブシステムID</param>
        ''' <param name="formID">画面ID</param>
        ''' <param name="owner">開く元の画面</param>
        ''' <param name="holder">渡すデータ</param>
        Public Shared Function OtherFormOpenByCommon(ByVal subSystemID As String, ByVal formID As String, ByVal owner As Form, ByVal holder As DataHolder) As Boolean
            ' Delegates to FormController.Instance.Open with formID, owner and holder, and returns
            ' its result.
            Return FormController.Instance.Open(formID, owner, holder)
        End Function

        ''' <summary>マウスホイールの回転でシートを縦に送ります(1 ノッチで 3 行)</summary>
        Public Shared Sub MouseWheelScroll(ByVal sheet As Object, ByVal delta As Integer)
            Dim s As GrapeCity.Win.ElTabelle.Sheet = TryCast(sheet, GrapeCity.Win.ElTabelle.Sheet)
            ' Anything that is not a Sheet, or a sheet with no rows, is left as it is.
            If s Is Nothing OrElse s.MaxRows = 0 Then Return
            ' Integer division by 120 counts whole notches. Delta 120 (one notch away from the
            ' user) gives −3 rows, delta −240 gives +6, and delta 60 gives 0.
            Dim rows As Integer = -(delta \ 120) * 3
            ' Clamped to the range 0 to MaxRows − 1. From row 1, one notch up moves to row 0, not
            ' row −2.
            Dim row As Integer = Math.Max(0, Math.Min(s.MaxRows - 1, s.ActivePosition.Row + rows))
            ' The active column is kept; only the row changes.
            s.ActivePosition = New GrapeCity.Win.ElTabelle.Position(s.ActivePosition.Column, row)
        End Sub

        ''' <summary>アクティブな画面を再描画します。</summary>
        Public Shared Sub RefreshActiveForm()
            ' Form.ActiveForm is Nothing when the application is not in the foreground, and then
            ' nothing is redrawn.
            Dim f As Form = Form.ActiveForm
            If f IsNot Nothing Then f.Refresh()
        End Sub

        ''' <summary>
        ''' 帳票に印字する商標画像のパス（プログラムの Image フォルダの Trademark{種類}{C:カラー/M:白黒}.png）。
        ''' 画像が置かれていなければ空文字（何も印字しない）。
        ''' </summary>
        Public Shared Function GetTrademarkImage(ByVal userContext As UserContextData, ByVal kind As FwkConst.TrademarkKind, ByVal color As Boolean) As String
            ' Uses the numeric value of kind. For example, kind 1 with color False gives
            ' BaseDirectory\Image\Trademark1M.png.
            Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Image",
                                                 "Trademark" & CInt(kind).ToString() & If(color, "C", "M") & ".png")
            ' A missing file gives "", so the report prints no image.
            Return If(IO.File.Exists(path), path, String.Empty)
        End Function

        ''' <summary>警告音を鳴らします</summary>
        Public Shared Sub JalnorexBeep()
            ' Not SystemSounds: Mono plays them through its own player, which on a machine without a sound device falls back
            ' to a silent device of chunk size 0 whose playing loop never ends (a thread pool thread at 100 % of a core for
            ' good, one more at every beep). The console's bell spins nothing.
            Console.Beep()
        End Sub

        ''' <summary>マウスカーソルがコントロールの上にあるか</summary>
        Public Shared Function IsMouseOnControl(ByVal ctl As Control) As Boolean
            ' A control without a handle, such as one never shown, counts as not under the mouse.
            If ctl Is Nothing OrElse Not ctl.IsHandleCreated Then Return False
            ' The screen position of the mouse is converted to client coordinates so that it can
            ' be tested against ClientRectangle, which excludes the borders.
            Return ctl.ClientRectangle.Contains(ctl.PointToClient(Control.MousePosition))
        End Function

        ''' <summary>名前でコントロールを探します(子孫も含む)</summary>
        Public Shared Function FindControl(ByVal parent As Control, ByVal name As String) As Control
            If parent Is Nothing Then Return Nothing
            ' The True argument searches all descendants; the first match in Find's order is
            ' returned, and Nothing when there is none.
            Dim found As Control() = parent.Controls.Find(name, True)
            Return If(found.Length > 0, found(0), Nothing)
        End Function

        ''' <summary>2つの値を入れ替えます</summary>
        Public Shared Sub Swap(Of T)(ByRef a As T, ByRef b As T)
            Dim w As T = a
            a = b
            b = w
        End Sub

        ''' <summary>文字列のバイト数(全角2・半角1)</summary>
        Public Shared Function LenB(ByVal value As String) As Integer
            If value Is Nothing Then Return 0
            ' Counts bytes under code page 932. For example, "aあ" gives 1 + 2 = 3, and Nothing
            ' gives 0.
            Return Encoding.GetEncoding(932).GetByteCount(value)
        End Function

    End Class

    ''' <summary>
    ''' メッセージID ごとのメッセージ文: メッセージマスタ(M_FwkMessage)の本文を FwkMessageInfoLogicGW で読みます
    ''' (一度読んだ ID は覚えておきます)。
    ''' </summary>
    Public NotInheritable Class MessageCatalog

        ''' <summary>
        ''' Keys ignore case, so "abc" and "ABC" share one entry. The dictionary is shared by all
        ''' threads, and any access to it happens under SyncLock.
        ''' </summary>
        Private Shared ReadOnly m_Texts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Private Sub New()
        End Sub

        ''' <summary>メッセージID の本文(登録がなければ Nothing)</summary>
        Public Shared Function GetText(ByVal messageID As String) As String
            ' Nothing or empty IDs are neither queried nor cached.
            If String.IsNullOrEmpty(messageID) Then Return Nothing
            ' The lock is held across the gateway call, so concurrent first requests for one ID
            ' query it once, while other lookups wait.
            SyncLock m_Texts
                Dim text As String = Nothing
                If m_Texts.TryGetValue(messageID, text) Then Return text
                Dim info As MessageInfoData = New ServiceGateway.FwkMessageInfoLogicGW().GetMessageInfo(Nothing, messageID)
                ' 登録のない ID は、本文がメッセージID のまま返ります
                If info.MessageContents <> messageID Then text = info.MessageContents
                ' Nothing is cached as well, so an unregistered ID reaches the gateway only once
                ' per process.
                m_Texts(messageID) = text
                Return text
            End SyncLock
        End Function

    End Class

    ''' <summary>メッセージ固有の選択肢をボタンで並べるダイアログ</summary>
    Friend NotInheritable Class ChoiceDialog

        Private Sub New()
        End Sub

        Public Shared Function Show(ByVal text As String, ByVal icon As MessageBoxIcon, ByVal choices As IList(Of KeyValuePair(Of MessageDialogResult2, String))) As MessageDialogResult2
            ' Stays Cancel when the form is closed without clicking a choice, which the caller
            ' treats as "no button pressed".
            Dim result As MessageDialogResult2 = MessageDialogResult2.Cancel
            Using f As New Form()
                f.Text = "財務会計"
                f.FormBorderStyle = FormBorderStyle.FixedDialog
                f.StartPosition = FormStartPosition.CenterParent
                f.MinimizeBox = False : f.MaximizeBox = False
                Dim lbl As New Label() With {.Text = text, .AutoSize = False}
                lbl.SetBounds(12, 12, 420, 80)
                f.Controls.Add(lbl)
                Dim x As Integer = 12
                For Each c As KeyValuePair(Of MessageDialogResult2, String) In choices
                    ' The Tag carries the result code that the click handler reads back.
                    Dim b As New Button() With {.Text = c.Value, .Tag = c.Key}
                    b.SetBounds(x, 100, 100, 28)
                    ' The handler writes the captured result and then closes the form; the value
                    ' returned by ShowDialog is not used.
                    AddHandler b.Click, Sub(s, e)
                                            result = CType(DirectCast(s, Button).Tag, MessageDialogResult2)
                                            f.Close()
                                        End Sub
                    f.Controls.Add(b)
                    ' The form width grows with the buttons. Five buttons end at x = 12 + 5 × 106
                    ' = 542, giving a width of 548, while three buttons end at 330 and keep the
                    ' minimum of 444.
                    x += 106
                Next
                f.ClientSize = New Size(Math.Max(444, x + 6), 140)
                ' The dialog opens through ReturningFocus, so focus returns to the calling screen
                ' when it closes.
                UIUtil.ReturningFocus(AddressOf f.ShowDialog)
            End Using
            Return result
        End Function

    End Class

End Namespace
