' Shows two column names as unchanged originals beside editable copies, and returns the edited
' names through the same properties. The caller sets ColumnName1 and ColumnName2 before the form
' loads. Load copies them into both box pairs and locks the originals. The OK click writes the
' edited text back.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.1")> _
Public Class frmZaiKsRetsumeiChange
    Inherits FormBase

    ''' <summary>
    ''' Holds the first name from the caller until OK replaces it with the edited text.
    ''' </summary>
    Private m_ColumnName1 As String
    Private m_ColumnName2 As String

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    Public Property ColumnName1() As String
        Get
            Return m_ColumnName1
        End Get
        Set(ByVal value As String)
            m_ColumnName1 = value
        End Set
    End Property

    Public Property ColumnName2() As String
        Get
            Return m_ColumnName2
        End Get
        Set(ByVal value As String)
            m_ColumnName2 = value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 機能　: 画面起動時の初期処理を行う
    ' 返り値: なし
    Private Sub frmZaiKsRetsumeiChange_Load(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both pairs start equal, so OK without edits returns the names unchanged.
            Me.txtBeforeCoulmn0.Text = ColumnName1
            Me.txtBeforeCoulmn1.Text = ColumnName2
            Me.txtAfterCoulmn0.Text = ColumnName1
            Me.txtAfterCoulmn1.Text = ColumnName2
            ' The cast to the GrapeCity edit control is needed to lock the original names; only
            ' the after boxes stay editable.
            DirectCast(Me.txtBeforeCoulmn0, GrapeCity.Win.Input.Edit).ReadOnly = True
            DirectCast(Me.txtBeforeCoulmn1, GrapeCity.Win.Input.Edit).ReadOnly = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ex, _
                MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            ' The properties change only here, so if OK is never clicked they keep the caller's
            ' values.
            ColumnName1 = txtAfterCoulmn0.Text
            ColumnName2 = txtAfterCoulmn1.Text
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex,
                       MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub
End Class
