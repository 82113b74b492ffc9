' Dialog for renaming: the caller puts the current name in OldKamoku and an initial value in
' NewKamoku before the form loads. Load copies both into the text boxes and makes the old-name box
' read-only. OK, by click or by Enter on the button, stores the edited text back into NewKamoku
' and closes with DialogResult.OK. Cancel closes with DialogResult.Cancel and leaves NewKamoku
' unchanged.
#Region "Imports"
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinEditors
#End Region

Public Class frmZaiFwKamokutaikeiNameChange
    Inherits FormBase

#Region "変数宣言"
    '*******************************************************************************
    '                       モジュールレベル変数の宣言
    '*******************************************************************************
    '旧科目体系名称
    Private m_OldKamoku As String = ""
    '新科目体系名称
    Private m_NewKamoku As String = ""
#End Region

#Region "変数の設定と取得"

    ''' <summary>
    ''' 旧科目体系名称を取得または設定します
    ''' </summary>
    ''' <value>変更する旧科目体系名称</value>
    <System.ComponentModel.Category("Jalnorex")> _
    <System.ComponentModel.Description("旧科目体系名称を取得または設定します")> _
       <System.ComponentModel.DefaultValue("")> _
       Public Property OldKamoku() As String
        Get
            ' Read only by the Load handler, so a value set after the form has loaded is never
            ' displayed.
            Return m_OldKamoku
        End Get
        Set(ByVal value As String)
            m_OldKamoku = value
        End Set
    End Property

    ''' <summary>
    ''' 新科目体系名称を取得または設定します
    ''' </summary>
    ''' <value>変更する新科目体系名称</value>
    <System.ComponentModel.Category("Jalnorex")> _
       <System.ComponentModel.DefaultValue("")> _
       <System.ComponentModel.Description("新科目体系名称を取得または設定します")> _
       Public Property NewKamoku() As String
        Get
            Return m_NewKamoku
        End Get
        Set(ByVal value As String)
            ' Set this before the form loads; it is the text box's starting value and also what
            ' the caller gets back after Cancel.
            m_NewKamoku = value
        End Set
    End Property


#End Region

#Region "フォームのイベント"
    Private Sub frmZaiFwKamokutaikeiNameChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '旧科目体系名称のテキストの表示
        UIUtil.SetResultTextState(Me.txtOldKamoku, UIUtil.TextState.ReadOnly)
        ' Copied once at load; the box is read-only, so no edit flows back to m_OldKamoku.
        Me.txtOldKamoku.Text = m_OldKamoku
        '新科目体系名称のテキストの表示
        Me.txtNewKamoku.Text = m_NewKamoku

        Me.Owner = Me.ParentForm

        Me.Show()
    End Sub
#End Region

#Region "ボタンのイベント"

    '************************************************************************************************
    '* 処理名       :キャンセルボタンのClickイベント処理                            
    '* 関数名       :btnCansel_Click()
    '* 引数         :sender                 :オブジェクト
    '*              :e                      :イベントクラス
    '* 戻り値       :None                   
    '* 処理説明     :キャンセルボタンのClickイベント
    '                                                   
    '* 備考         :
    '**************************************************************************************************
    Private Sub btnCansel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCansel.Click
        ' Cancel does not touch m_NewKamoku, so NewKamoku still returns what the caller set (for
        ' example "A" stays "A" even if "B" was typed).
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    '************************************************************************************************
    '* 処理名       :ＯＫボタンのClickイベント処理                            
    '* 関数名       :btnOK_Click()
    '* 引数         :sender                 :オブジェクト
    '*              :e                      :イベントクラス
    '* 戻り値       :None                   
    '* 処理説明     :OKボタンのClickイベント
    '                                                   
    '* 備考         :
    '**************************************************************************************************
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The text is stored as typed, with no check; an empty box gives NewKamoku = "". The
        ' caller should read NewKamoku only after checking for DialogResult.OK.
        Me.m_NewKamoku = txtNewKamoku.Text

        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnOK_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnOK.KeyDown
        ' Enter on the focused OK button runs the same steps as btnOK_Click, so any change to what
        ' OK does must be made in both handlers.
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Me.m_NewKamoku = txtNewKamoku.Text

            DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCansel_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnCansel.KeyDown
        ' Enter on the Cancel button repeats btnCansel_Click and likewise leaves NewKamoku
        ' unchanged.
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub
#End Region

End Class
