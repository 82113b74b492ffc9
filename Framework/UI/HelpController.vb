' Shows help from one shared instance: a message for a form, a message for a clicked control, or a
' page of a help file through the Windows Forms Help class. Item help is a two-step mode.
' SetItemHelpMode remembers the form and gives it the help cursor. ShowItemHelp later shows help
' for the clicked control and ends the mode, putting the cursor back through ClearItemHelpMode.
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' ヘルプ(ヘルプファイル・項目ヘルプ)の表示を行います。
    ''' 項目ヘルプモードでは、次にクリックした項目のヘルプを表示します。
    ''' </summary>
    Public NotInheritable Class HelpController

        Private Shared ReadOnly m_Instance As New HelpController()
        ''' <summary>
        ''' These fields hold the state of the item help mode; m_HelpForm is the form whose cursor
        ''' must be reset when the mode ends.
        ''' </summary>
        Private m_IsItemHelp As Boolean
        Private m_HelpForm As FormBase

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance As HelpController
            Get
                Return m_Instance
            End Get
        End Property

        ''' <summary>項目ヘルプモードか</summary>
        Public ReadOnly Property IsItemHelp As Boolean
            Get
                Return m_IsItemHelp
            End Get
        End Property

        ''' <summary>項目ヘルプモードにします</summary>
        Public Sub SetItemHelpMode(ByVal form As FormBase)
            m_HelpForm = form
            m_IsItemHelp = True
            If form IsNot Nothing Then form.Cursor = Cursors.Help
        End Sub

        ''' <summary>項目ヘルプモードを終えます</summary>
        Public Sub ClearItemHelpMode()
            ' The cursor is reset only on a form that is not disposed, since the mode can outlast
            ' the form it started on.
            If m_HelpForm IsNot Nothing AndAlso Not m_HelpForm.IsDisposed Then m_HelpForm.Cursor = Cursors.Default
            m_HelpForm = Nothing
            m_IsItemHelp = False
        End Sub

        ''' <summary>項目(コントロール)のヘルプを表示し、項目ヘルプモードを終えます</summary>
        Public Sub ShowItemHelp(ByVal target As Control)
            Dim form As FormBase = TryCast(If(target Is Nothing, Nothing, target.FindForm()), FormBase)
            ' The form is found from the clicked control itself, not from the remembered one. The
            ' mode ends before the message box opens, so the normal cursor is back while the
            ' message is shown.
            ClearItemHelpMode()
            Dim helpID As String = If(form Is Nothing, "", form.HelpID)
            Dim itemName As String = If(target Is Nothing, "", target.Name)
            ' Example: help ID "H100" and control "txtCode" give the text followed by "H100
            ' txtCode". Trim drops the trailing space when the control name is empty.
            MessageBox.Show(String.Format("ヘルプ: {0} {1}", helpID, itemName).Trim(), "ヘルプ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

        ''' <summary>画面のヘルプを表示します</summary>
        Public Sub ShowFormHelp(ByVal form As Form)
            Dim fb As FormBase = TryCast(form, FormBase)
            ' A FormBase shows its HelpID and falls back to its Name when HelpID is empty or
            ' Nothing, because VB compares Nothing as equal to an empty string. Any other form
            ' shows its Name.
            MessageBox.Show("ヘルプ: " & If(fb Is Nothing, form.Name, If(fb.HelpID <> "", fb.HelpID, fb.Name)), "ヘルプ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

        ''' <summary>ヘルプファイルの指定のページを表示します</summary>
        Public Sub ShowHelp(ByVal parent As Control, ByVal helpFile As String, ByVal topic As String)
            ' When the file does not exist, the path and topic are shown in a message instead of
            ' calling Help.ShowHelp.
            If Not String.IsNullOrEmpty(helpFile) AndAlso System.IO.File.Exists(helpFile) Then
                Help.ShowHelp(parent, helpFile, topic)
            Else
                MessageBox.Show(String.Format("ヘルプファイルがありません。{0}{1} {2}", Environment.NewLine, helpFile, topic), "ヘルプ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Sub

        ''' <summary>
        ''' 機能強化のお知らせアイコンをメニューページに表示します。
        ''' お知らせはオンラインの情報から得るもので、このインストールには情報がないため表示しません。
        ''' </summary>
        Public Sub SetKinokyokaButton(ByVal form As FormBase, ByVal page As Control, ByVal userContext As UserContextData)
        End Sub

    End Class

End Namespace
