' Displays read-only details of one item in a dialog. The caller sets the string properties before
' the form loads, and the Load handler copies them into labels once. SelectMode picks which of two
' panels is visible, and the other panel's values are never shown. The OK button sets DialogResult
' to OK before calling CloseMe, so a caller using ShowDialog receives OK.
Imports Jalnorex.Ixvorio.Framework

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway


Public Class frmZaiFtImageInfo
    Inherits Framework.UI.FormBase

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "プロパティー"
    ' 選択プロセス用パラメーター
    Private _SelectMode As String
    ''' <summary>
    ''' The value is compared exactly with "0" in Load; "0" shows the image-file panel, while any
    ''' other value, such as "00", " 0", or Nothing, shows the document panel.
    ''' </summary>
    Public Property SelectMode() As String
        Get
            Return Me._SelectMode
        End Get
        Set(ByVal value As String)
            Me._SelectMode = value
        End Set
    End Property

    ' ファイル名用パラメーター
    Private _FileName As String
    Public Property FileName() As String
        Get
            Return Me._FileName
        End Get
        Set(ByVal value As String)
            Me._FileName = value
        End Set
    End Property

    ' 作成日時用パラメーター
    Private _CreateData As String
    ''' <summary>
    ''' CreateData and UpdateData reach the screen only when SelectMode is "0".
    ''' </summary>
    Public Property CreateData() As String
        Get
            Return Me._CreateData
        End Get
        Set(ByVal value As String)
            Me._CreateData = value
        End Set
    End Property

    ' 更新日時用パラメーター
    Private _UpdateData As String
    Public Property UpdateData() As String
        Get
            Return Me._UpdateData
        End Get
        Set(ByVal value As String)
            Me._UpdateData = value
        End Set
    End Property

    ' 文書名用パラメーター
    Private _DocumentData As String
    ''' <summary>
    ''' DocumentData and CommentData reach the screen only when SelectMode is not "0".
    ''' </summary>
    Public Property DocumentData() As String
        Get
            Return Me._DocumentData
        End Get
        Set(ByVal value As String)
            Me._DocumentData = value
        End Set
    End Property

    ' コメント用パラメーター
    Private _CommentData As String
    Public Property CommentData() As String
        Get
            Return Me._CommentData
        End Get
        Set(ByVal value As String)
            Me._CommentData = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' 画面読込処理
    ''' </summary>
    Private Sub frmZaiFtImageInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Values set after the form has loaded are not copied to the controls, because this
        ' handler runs once.
        Try
            ' 非表示
            Me.pnlChohyoPost.Visible = False
            ' Both panels are hidden first so that only the branch below decides which one is
            ' visible, whatever the designer's settings.
            Me.pnlImageFile.Visible = False

            ' ファイル名をセット
            Me.txtFileName.Text = Me.FileName

            ' イメージファイル選択中の場合、イメージファイル選択用パネルを表示
            If (Me.SelectMode = "0") Then
                ' 表示
                Me.pnlImageFile.Visible = True

                ' 作成日時をセット
                Me.lblCreateDate.Text = Me.CreateData

                ' 更新日時をセット
                Me.lblUpdateDate.Text = Me.UpdateData
            Else
                ' 表示
                Me.pnlChohyoPost.Visible = True

                ' 文書名をセット
                Me.lblDocumentName.Text = Me.DocumentData

                ' コメントをセット
                Me.lblComment.Text = Me.CommentData
            End If
        Catch ex As Exception
            ' Load errors are shown as a message and not rethrown, so the form can still open with
            ' only some fields filled.
            Framework.UI.UIUtil.ShowErrorMessage("画面読込時の処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' OKボタン押下イベント
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' OKに設定
        Me.DialogResult = Windows.Forms.DialogResult.OK

        ' 画面を閉じる
        CloseMe()

    End Sub

End Class
