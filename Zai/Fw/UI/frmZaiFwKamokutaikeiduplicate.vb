''' <summary>
''' Dialog that shows a source name and an editable target name and reports the user's choice
''' through DialogResult. The caller sets OldKamoku and NewKamoku before the form loads, and Load
''' copies both into the text boxes. OK, by click or Enter, writes the target text box back into
''' NewKamoku and closes with OK. Cancel closes with Cancel and leaves NewKamoku as the caller set
''' it.
''' </summary>
Public Class frmZaiFwKamokutaikeiduplicate
    ' <summary>
    ' 変数
    ' </summary>
    Private m_OldKamoku As String = ""
    ''' <summary>
    ''' Updated from txtNewKamoku only on the OK paths, so after Cancel it still holds the value set
    ''' before the form was shown.
    ''' </summary>
    Private m_NewKamoku As String = ""

#Region "プロパティ提供"
    ' <summary>
    ' 複写元科目体系名称を取得または設定します
    ' </summary>
    ' <returns>複写元科目体系名称</returns>
    <System.ComponentModel.DefaultValueAttribute(""), _
    System.ComponentModel.CategoryAttribute("Jalnorex"), _
    System.ComponentModel.DescriptionAttribute("複写元科目体系名称を取得または設定します")> _
    Public Property OldKamoku() As String
        Get
            Return m_OldKamoku
        End Get
        Set(ByVal Value As String)
            m_OldKamoku = Value
        End Set
    End Property

    ' <summary>
    ' 複写先科目体系名称を取得または設定します
    ' </summary>
    ' <returns>複写先科目体系名称</returns>
    <System.ComponentModel.CategoryAttribute("Jalnorex"), _
    System.ComponentModel.DescriptionAttribute("複写先科目体系名称を取得または設定します"), _
    System.ComponentModel.DefaultValueAttribute("")> _
    Public Property NewKamoku() As String
        Get
            Return m_NewKamoku
        End Get
        Set(ByVal Value As String)
            m_NewKamoku = Value
        End Set
    End Property
#End Region

    ' <summary>
    ' 画面Loadイベント
    ' </summary>
    Private Sub frmZaiFwKamokutaikeiduplicate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Framework.UI.UIUtil.SetResultTextState(txtOldKamoku, Framework.UI.UIUtil.TextState.Low)
        ' The boxes are filled once here, so properties set after Load do not change what the user
        ' sees.
        txtOldKamoku.Text = m_OldKamoku
        txtNewKamoku.Text = m_NewKamoku

        ' 親ウィンドウを設定する
        Me.Owner = Me.ParentForm

        ' ポップアップ表示する
        Me.Show()
    End Sub

    ''' <summary>
    ''' NewKamoku is left untouched here, so a caller reading it after Cancel gets its own original
    ''' value back.
    ''' </summary>
    Private Sub btnCansel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCansel.Click
        ' 処理の終わり
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The text is copied before closing so the caller can read NewKamoku once the dialog returns
    ''' OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' 処理の終わり
        m_NewKamoku = txtNewKamoku.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Enter on the focused OK button takes the same path as a click, and any other key does
    ''' nothing.
    ''' </summary>
    Private Sub btnOK_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnOK.KeyDown
        If e.KeyCode <> Keys.Return Then

        Else

            ' 処理の終わり
            m_NewKamoku = txtNewKamoku.Text
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Enter on the focused Cancel button takes the same path as a click.
    ''' </summary>
    Private Sub btnCansel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnCansel.KeyDown
        If e.KeyCode <> Keys.Return Then

        Else

            ' 処理の終わり
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()

        End If

    End Sub
End Class
