' Shows a sticky note as a dialog. The caller sets TitleText, Text, BackColorMode and ReadOnly
' before showing it, and Load copies them into the controls. The buttons and function keys write
' results back to those same properties before closing. The entry button returns OK with the
' edited title and body. The peel button also returns OK, but after clearing both, setting
' BackColorMode to Del and HagasuFlg to True. The close picture, F12 and Escape return Cancel
' without touching the properties. ColorSetting maps a color mode to the header, note and text box
' colors and marks the chosen color button, and dragging the title label moves the form within its
' current screen.
Imports Infragistics.Win

Public Class frmZaiFwClipNote

    Public Sub New()
        InitializeComponent()
        ' lblTitle_MouseDown is attached here with AddHandler instead of a Handles clause.
        ' FormMove subtracts mousePoint from the cursor position while dragging.
        AddHandler lblTitle.MouseDown, AddressOf lblTitle_MouseDown
    End Sub

    ''' <summary>
    ''' Only Load reads this flag, so it must be set before the form is shown; changing it
    ''' afterwards does not lock or unlock any control.
    ''' </summary>
    Private m_ReadOnly As Boolean = False
    ''' <summary>
    ''' 読み取り専用にするか管理するプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.DefaultValue("False"), _
    ComponentModel.Category("Jalnorex"), _
    ComponentModel.Description("読み取り専用に設定します。")> _
    Public Property [ReadOnly]() As Boolean
        Get
            Return m_ReadOnly
        End Get
        Set(ByVal value As Boolean)
            m_ReadOnly = value
        End Set
    End Property

    ''' <summary>
    ''' These fields carry the caller's input into Load and carry the edited or cleared values back
    ''' out when the form closes.
    ''' </summary>
    Private m_BackColorType As Fw.Data.ZaiFwConst.ClipNoteColorType = Nothing
    Private m_TitleText As String = "メモ帳"
    Private m_Text As String = ""
    ''' <summary>
    ''' Only a confirmed peel sets this to True, and nothing in this class sets it back to False.
    ''' </summary>
    Private m_HagasuFlg As Boolean = False

    <ComponentModel.DefaultValue(GetType(Fw.Data.ZaiFwConst.ClipNoteColorType), "Blue"), _
    ComponentModel.Category("Jalnorex"), _
    ComponentModel.Description("バックカラーの色を指定します。")> _
    Public Property BackColorMode() As Zai.Fw.Data.ZaiFwConst.ClipNoteColorType
        Get
            ' ColorSetting can change this value as a side effect: a Del mode is rewritten to
            ' White when it is applied.
            Return m_BackColorType
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiFwConst.ClipNoteColorType)
            m_BackColorType = value
        End Set
    End Property

    ''' <summary>
    ''' BackColorをコントロールすることで背景色が選択されたり白色の切り替えを行いにくいため
    ''' コントロール上ではBackColorプロパティを非表示に設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Advanced), _
    ComponentModel.Browsable(False)> _
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            ' The value is passed straight through, and the property is only hidden from the
            ' designer. The visible colors come from ColorSetting, which colors the child panels
            ' and text box rather than the form.
            Return MyBase.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' タイトルの文字列を指定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TitleText() As String
        Get
            Return m_TitleText
        End Get
        Set(ByVal value As String)
            m_TitleText = value
        End Set
    End Property

    ''' <summary>
    ''' Because this declaration shadows the form's own Text, Text inside this class means the note
    ''' body, not the window caption.
    ''' </summary>
    Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal value As String)
            m_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Entry and peel both close with DialogResult OK, so this flag, together with BackColorMode
    ''' being Del, is what tells the two outcomes apart.
    ''' </summary>
    Public ReadOnly Property HagasuFlg() As Boolean
        Get
            Return m_HagasuFlg
        End Get
    End Property

#Region " 画面処理 "

    ''' <summary>
    ''' FormLoad
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwClipNote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' 色を設定
        ColorSetting(BackColorMode)
        ' タイトルを表示
        lblTitle.Text = TitleText
        '  テキストを表示
        If Text Is Nothing Then
            ' A Nothing body is shown as an empty note rather than passed to the text box.
            txtNote.Text = ""
        Else
            txtNote.Text = Text
        End If

        ' Read-only mode disables the color and peel buttons and locks both text boxes. btnEntry,
        ' btnTitleChange and picClose stay enabled, so the title editor still opens but cannot be
        ' typed into, and entry still returns OK with the unchanged values.
        If m_ReadOnly Then
            btnHagasu.Enabled = False
            btnBlue.Enabled = False
            btnRed.Enabled = False
            btnWhite.Enabled = False
            btnYellow.Enabled = False
            txtTitle.ReadOnly = True
            txtNote.ReadOnly = True
        End If

    End Sub

#End Region

#Region " 各コントロールのイベント処理 "

    ''' <summary>
    ''' タイトルを変更する際にダブルクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitle.DoubleClick

        ' タイトル編集モードの場合
        TitleChangeOn()

    End Sub

    ''' <summary>
    ''' タイトル編集が終わったときはタイトル表示モードへ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTitle_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTitle.Leave

        ' Leaving the editor copies its text back into lblTitle only. TitleText itself is not
        ' updated until the entry button is pressed.
        TitleChangeOff()

    End Sub

    ''' <summary>
    ''' フォーム上にマウスが動いたときに移動移動メソッドを起動
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblTitle_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitle.MouseMove
        '左ボタンが押されていない場合は終了
        If (e.Button And MouseButtons.Left) <> MouseButtons.Left Then
            ' The test uses a bit mask, so a drag with the left button plus another button still
            ' moves the form, while a drag without the left button does nothing.
            Exit Sub
        End If
        FormMove(e)
    End Sub

    ''' <summary>
    ''' 色変更ボタン選択
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ColorButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnRed.Click, btnYellow.Click, btnBlue.Click, btnWhite.Click

        ' The cast throws if the sender is not a JalnorexLabel, so every control listed in Handles
        ' must be of that type.
        Dim cs As Framework.UI.JalnorexLabel = CType(sender, Framework.UI.JalnorexLabel)

        ' 常にフロントへ
        Me.BringToFront()

        'テキストで切り分け
        Select Case cs.Text
            ' Buttons are told apart by their caption, and the first case whose caption equals the
            ' sender's wins. If no case matches, BackColorMode stays as it was and ColorSetting
            ' only redraws the current colors.
            Case btnRed.Text
                ' 変更ボタン【赤】
                BackColorMode = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Red
            Case btnYellow.Text
                ' 変更ボタン【黄】
                BackColorMode = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Yellow
            Case btnBlue.Text
                ' 変更ボタン【青】
                BackColorMode = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Blue
            Case btnWhite.Text
                ' 変更ボタン【白】
                BackColorMode = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.White
        End Select

        ' ボタンコントロールにフォーカスが移り、常にボタンのEnter 
        cs.Focus()

        ' 色を設定
        ColorSetting(BackColorMode)

    End Sub

    ''' <summary>
    ''' 枠をクリックしたときテキストボックスにフォーカス
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub pnlNote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlNote.Click

        ' 常にフロントへ
        Me.BringToFront()
        ' テキストへフォーカスを移動
        txtNote.Focus()

    End Sub

    ''' <summary>
    ''' テキストボックスをクリックしたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtNote_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' 常にフロントへ
        Me.BringToFront()

    End Sub

    ''' <summary>
    ''' はがしボタンをクリックしたとき
    ''' 呼び出し元に処理を戻す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHagasu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHagasu.Click

        ' 常にフロントへ
        Me.BringToFront()

        ' Answering No changes nothing and leaves the form open.
        If Framework.UI.UIUtil.ShowConfirmMessage("付箋紙をはがします。よろしいですか？", MessageBoxButtons.YesNo, MessageBoxIcon.Question, False) = DialogResult.Yes Then
            m_HagasuFlg = True
            TitleText = ""
            Text = ""
            ' Del is stored directly without calling ColorSetting, so the caller receives Del.
            ' Passing it through ColorSetting would turn it into White.
            BackColorMode = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Del
            ' 呼び出し元に【OK】を返す
            Me.DialogResult = Windows.Forms.DialogResult.OK
            ' 閉じる
            Me.Close()
        End If

    End Sub


    ''' <summary>
    ''' 閉じるボタンをクリックしたとき
    ''' 呼び出し元に処理を戻す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub picClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picClose.Click

        ' 呼び出し元に【キャンセル】を返す
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' 閉じる
        Me.Close()

    End Sub

    ''' <summary>
    ''' タイトル変更ボタンクリックしたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnTitleChange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTitleChange.Click

        ' タイトル変更【有効】
        TitleChangeOn()


    End Sub

    ''' <summary>
    ''' 登録ボタンをクリックしたとき
    ''' 呼び出し元に処理を戻す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEntry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEntry.Click

        ' Moving focus to the button makes txtTitle fire Leave if it is being edited.
        ' TitleChangeOff then copies the edited title into lblTitle before it is read below, and
        ' this also happens when F10 triggers the click.
        Dim cs As Control = CType(sender, Control)

        ' ボタンコントロールにフォーカスが移り、常にボタンのEnter
        cs.Focus()

        '常にフロントへ
        Me.BringToFront()

        TitleText = lblTitle.Text
        Text = txtNote.Text

        ' 呼び出し元に【OK】を返す
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' 閉じる
        Me.Close()


    End Sub

    ''' <summary>
    ''' キー押下時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwClipNote_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Any exception from the key handling, including from the handlers run by PerformClick, is
        ' shown in a message box and not passed on.
        Try
            If e.KeyCode = Keys.F1 Then
                If btnWhite.Enabled Then
                    ' 常にフロントへ
                    Me.BringToFront()
                    ' 色モード変更
                    BackColorMode = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.White
                    ' 色を設定
                    ColorSetting(BackColorMode)
                    ' テキスト部背景色をメモ部背景色に設定
                    txtNote.BackColor = pnlNote.BackColor
                End If
                ' The key is marked handled even when the button is disabled, so in read-only mode
                ' F1 to F4 are swallowed without any effect.
                e.Handled = True
                Return
            End If

            If e.KeyCode = Keys.F2 Then
                If btnRed.Enabled Then
                    ' 常にフロントへ
                    Me.BringToFront()
                    ' 色モード変更
                    BackColorMode = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Red
                    ' 色を設定
                    ColorSetting(BackColorMode)
                    ' テキスト部背景色をメモ部背景色に設定
                    txtNote.BackColor = pnlNote.BackColor
                End If
                e.Handled = True
                Return
            End If

            If e.KeyCode = Keys.F3 Then
                If btnYellow.Enabled Then
                    ' 常にフロントへ
                    Me.BringToFront()
                    ' 色モード変更
                    BackColorMode = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Yellow
                    ' 色を設定
                    ColorSetting(BackColorMode)
                    ' テキスト部背景色をメモ部背景色に設定
                    txtNote.BackColor = pnlNote.BackColor
                End If
                e.Handled = True
                Return
            End If

            If e.KeyCode = Keys.F4 Then
                If btnBlue.Enabled Then
                    ' 常にフロントへ
                    Me.BringToFront()
                    ' 色モード変更
                    BackColorMode = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Blue
                    ' 色を設定
                    ColorSetting(BackColorMode)
                    ' テキスト部背景色をメモ部背景色に設定
                    txtNote.BackColor = pnlNote.BackColor
                End If
                e.Handled = True
                Return
            End If

            ' F5, F10 and F11 go through PerformClick so the same click handlers run. A disabled
            ' button makes the key do nothing.
            If e.KeyCode = Keys.F5 Then
                If btnTitleChange.Enabled Then
                    btnTitleChange.PerformClick()
                End If
                e.Handled = True
                Return
            End If

            If e.KeyCode = Keys.F10 Then '登録ボタンが押された時
                If btnEntry.Enabled Then
                    btnEntry.PerformClick()
                End If
                e.Handled = True
                Return
            End If

            If e.KeyCode = Keys.F11 Then
                If btnHagasu.Enabled Then
                    btnHagasu.PerformClick()
                End If
                e.Handled = True
                Return
            End If


            ' Unlike the other keys, F12 and Escape are not gated by any enabled check, so they
            ' close the form with Cancel even in read-only mode.
            If e.KeyCode = Keys.F12 OrElse e.KeyCode = Keys.Escape Then
                ' 呼び出し元に【キャンセル】を返す
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                ' 閉じる
                Me.Close()
                e.Handled = True
                Return
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 内部処理 "

    ''' <summary>
    ''' タイトル編集モード
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TitleChangeOn()

        '編集テキストにラベル部テキスト
        txtTitle.Text = lblTitle.Text

        '編集テキスト【有効】
        txtTitle.Visible = True

        'IMEモード【ひらがな】
        txtTitle.ImeMode = Windows.Forms.ImeMode.Hiragana

        ' The editor is placed over the label in z-order, so it covers the label while the title
        ' is being edited.
        txtTitle.BringToFront()

        'テキストへフォーカスを移動
        txtTitle.Focus()

    End Sub

    ''' <summary>
    ''' タイトル表示モード
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TitleChangeOff()

        '編集部テキストにラベル部テキスト
        lblTitle.Text = txtTitle.Text

        '編集テキスト【無効】
        txtTitle.Visible = False

    End Sub

    ''' <summary>
    ''' 色変更
    ''' </summary>
    ''' <param name="ColorMode">配色パターンの指定</param>
    ''' <remarks></remarks>
    Private Sub ColorSetting(ByVal ColorMode As Fw.Data.ZaiFwConst.ClipNoteColorType)

        'メモ部の背景色
        Dim NoteColor As Color

        ' Every child of pnlColor is cast to JalnorexLabel, so adding any other control type to
        ' pnlColor throws here. Resetting all of them to Dotted leaves only the chosen button
        ' Dashed.
        For Each c As Control In pnlColor.Controls
            CType(c, Framework.UI.JalnorexLabel).BorderStyleInner = _
            Infragistics.Win.UIElementBorderStyle.Dotted
        Next
        ' 色指定ボタンの配置色判定
        Select Case ColorMode
            ' For example, Yellow gives a Gold header, a PaleGoldenrod note and text box, and a
            ' Dashed border on btnYellow only. A mode outside these five cases leaves NoteColor at
            ' its default Color value, the header color unchanged, and every button Dotted.
            Case Fw.Data.ZaiFwConst.ClipNoteColorType.Red
                NoteColor = Color.LightSalmon '【赤】淡い赤色
                '色見出し部に赤色設定
                pnlHedder.BackColor = Color.OrangeRed
                btnRed.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dashed
            Case Fw.Data.ZaiFwConst.ClipNoteColorType.Yellow
                NoteColor = Color.PaleGoldenrod '【黄】淡い黄色
                '色見出し部に黄色設定
                pnlHedder.BackColor = Color.Gold
                btnYellow.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dashed
            Case Fw.Data.ZaiFwConst.ClipNoteColorType.Blue
                NoteColor = Color.LightCyan '【青】淡い水色
                '色見出し部に水色設定
                pnlHedder.BackColor = Color.LightSkyBlue
                btnBlue.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dashed
            Case Fw.Data.ZaiFwConst.ClipNoteColorType.White
                NoteColor = Color.White '【白】白色
                '色見出し部に白色設定
                pnlHedder.BackColor = Color.Gainsboro
                btnWhite.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dashed
            ' Del is drawn exactly like White and also rewrites BackColorMode to White. A note
            ' loaded with Del therefore shows as White, and entry returns White.
            Case Fw.Data.ZaiFwConst.ClipNoteColorType.Del
                NoteColor = Color.White '【白】白色
                '色見出し部に白色設定
                pnlHedder.BackColor = Color.Gainsboro
                btnWhite.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dashed
                'はがすボタンが押されたとき、白色タイプに
                BackColorMode = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.White
        End Select

        ' テキスト部背景色設定
        txtNote.BackColor = NoteColor
        ' フォーカス時の背景色設定
        txtNote.FocusBackColor = NoteColor
        ' メモ部背景色設定
        pnlNote.BackColor = NoteColor
        'フォーカスがある状態だと、ダメ
        If txtNote.Focused Then
            ' The held back color is updated only while txtNote has focus; otherwise it keeps its
            ' previous value.
            txtNote.HoldColor.HoldBackColor = NoteColor
        End If
    End Sub

    ''' <summary>
    ''' マウスドラッグによるフォーム移動
    ''' </summary>
    ''' <param name="e">マウスイベント引数</param>
    ''' <remarks></remarks>
    Dim mousePoint As Point
    ''' <summary>
    ''' The method computes where the client origin would land on screen after shifting by the
    ''' cursor offset, then checks that position against the bounds of the screen holding the form.
    ''' For example, with bounds 0 to 1920, a width of 300 and MyX of 1700, the right edge would
    ''' reach 2000, so Left is not changed.
    ''' </summary>
    Private Sub FormMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        'クライアント座標を画面座標に変換
        Dim MyX As Integer = Me.PointToScreen(New Point(0, 0)).X + e.X - mousePoint.X
        Dim MyY As Integer = Me.PointToScreen(New Point(0, 0)).Y + e.Y - mousePoint.Y
        '現在の画面に対する座標を取得
        Dim bounds As Rectangle = Screen.GetBounds(Me)

        'フォームの位置がモニタの範囲外なら移動しない
        If (MyX >= bounds.Left And MyX + Me.Width <= bounds.Right) Then
            ' The horizontal and vertical checks are independent, so a form held at a screen edge
            ' can still slide along the other axis.
            Me.Left = Me.Left + e.X - mousePoint.X
        End If
        If (MyY >= bounds.Top And MyY + Me.Height <= bounds.Bottom) Then
            Me.Top = Me.Top + e.Y - mousePoint.Y
        End If
    End Sub

#End Region

End Class
