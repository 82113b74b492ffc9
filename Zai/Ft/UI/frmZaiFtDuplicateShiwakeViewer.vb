' Displays a caller-supplied shiwake list data set in a grid and titles the form by mode. The
' caller sets DuplicateShiwakeData, and optionally Mode, before showing the form. Load binds the
' grid and marks cells in red. Disposed unbinds and disposes both the grid and the data.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports FwkConst = Jalnorex.Ixvorio.Framework.Data.FwkConst

''' <summary>
''' 複数仕訳一覧データビューア
''' </summary>
Public Class frmZaiFtDuplicateShiwakeViewer
    Inherits Framework.UI.FormBase

#Region "定数"
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' Starts as "0", but only the setter changes the title, so a form whose Mode is never assigned
    ''' keeps its existing Text.
    ''' </summary>
    Private m_Mode As String = "0"
#End Region

#Region "公開プロパティ"

    ''' <summary>
    ''' Must be set before Load binds it. The form disposes it on close, so the caller must not
    ''' reuse it afterwards.
    ''' </summary>
    Public DuplicateShiwakeData As Zai.Fw2.Data.CZaiShiwakeListInputControlUseData

    Public Property Mode As String
        Get
            Return Me.m_Mode
        End Get
        Set(value As String)
            Me.m_Mode = value
            If Me.m_Mode = "0" Then
                Me.Text = "同一日付、同一金額 取込済仕訳一覧"

            ElseIf Me.m_Mode = "1" Then
                Me.Text = "前回仕訳表示"

            ElseIf Me.m_Mode = "2" Then
                Me.Text = "同一日付、同一金額 仕訳一覧"
                ' Only mode "2" renames the header at (17, 0), and the grid must already exist
                ' when Mode is assigned. Other unlisted values leave the title unchanged.
                Me.dgdShiwakeDenpyo.ColumnHeaders(17, 0).Caption = "金額、消費税額"

            End If
        End Set
    End Property

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 画面ロード処理
    ''' </summary>
    ''' <param name="sender">イベントに関連するオブジェクト</param>
    ''' <param name="e">イベントを表す引数</param>
    Private Sub frmZaiFtFinancialSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            '2017/02/12 シート制御処理追加---------Start
            Me.dgdShiwakeDenpyo.DataSource = Me.DuplicateShiwakeData
            Me.dgdShiwakeDenpyo.DataMember = "C_ZaiShiwakeListInputControlUse"
            Me.dgdShiwakeDenpyo.Controller.InitCell()
            '2017/02/12 シート制御処理追加---------End

            '2016/11/04 批判伝票対応 Sta
            Dim loopCount As Integer
            ' The index (loopCount, 0, 1) means row loopCount, inner row 0, column 1. For example,
            ' with three rows where only row 1 has text there, only row 1's cell turns red.
            For loopCount = 0 To Me.dgdShiwakeDenpyo.MRows.Count - 1
                If Me.dgdShiwakeDenpyo(loopCount, 0, 1).Value.ToString <> "" Then
                    Me.dgdShiwakeDenpyo(loopCount, 0, 1).BackColor = Color.Red
                End If
            Next
            '2016/11/04 批判伝票対応 End

        Catch ex As Exception
            ' Any failure here, including a null cell value, shows the error and closes the form.
            UIUtil.ShowErrorMessage("画面起動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' フォームDisposed時の処理
    ''' </summary>
    ''' <param name="sender">イベントに関連するオブジェクト</param>
    ''' <param name="e">イベントを表す引数</param>
    Private Sub frmZaiFtDuplicateShiwakeViewer_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed

        ' Errors are swallowed, so a failing step skips the remaining cleanup.
        Try
            '2017/02/12 シート制御処理追加---------Start
            Me.dgdShiwakeDenpyo.DataSource = Nothing
            '2017/02/12 シート制御処理追加---------End

            Me.dgdShiwakeDenpyo.Dispose()
            Me.dgdShiwakeDenpyo = Nothing
            Me.DuplicateShiwakeData.Dispose()
            Me.DuplicateShiwakeData = Nothing
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールスクロール処理
    ''' </summary>
    ''' <param name="sender">イベントに関連するオブジェクト</param>
    ''' <param name="e">イベントを表す引数</param>
    Private Sub dgdShiwakeDenpyo_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdShiwakeDenpyo.MouseWheel
        ' Failures are reported, but unlike Load the form stays open.
        Try
            '2017/02/20 仕訳行マウスホイール対応 Sta
            UIUtil.MouseWheelScroll(sender, e.Delta)
            '2017/02/20 仕訳行マウスホイール対応 End
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
