' Drives a print-instruction screen for a single report. On load it registers that report's name
' with the inherited print base form. Pressing F9 builds the report data through a logic gateway
' using the current user context. It then either shows a no-data message or hands the data to the
' base form's automatic report start. F12 closes this screen and Shift+F12 closes every form
' through the shared form controller. Every handler shows errors in a message box instead of
' letting them propagate.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway

''' --------------------------------------------------------------------------------------------------
''' <summary>
''' 間接費配賦先一覧表出力クラス
''' </summary>
''' <remarks>
''' </remarks>
''' --------------------------------------------------------------------------------------------------
<ClassVersionAttribute("1.7.0")> _
Partial Public Class frmZaiPjHaifusakiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "フォームロード"

    ''' --------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------------------------
    Private Sub frmZaiPjHaifusakiOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            '帳票名の設定
            Dim reports As String() = New String() {"PjHaifusakiSettei"}

            ' The array holds one report name. A failure here is only shown to the user, and the
            ' form still finishes loading.
            Me.GetReportList(reports)

        Catch ex As System.Exception

            UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

#End Region

#Region "F9キー処理"
    Private Sub frmZaiPjHaifusakiOutput_F9KeyDown() Handles Me.F9KeyDown

        ' The progress display stays up while the gateway builds the data, which can take a while.
        Me.ShowProgress()

        Dim reportData As New ZaiPjHaifusakiOutputResultData

        Try
            Dim logicGW As New ZaiPjHaifusakiOutputCreateLogicGW
            reportData = logicGW.CreateReportData(Me.UserContext)
            ' Progress is closed before any message box appears. The Finally block closes it again
            ' on every exit path, including the early Exit Sub and exceptions.
            Me.CloseProgress()
            ''印刷データが存在しないなら、[W00065]
            If reportData.OutputDataFlg = False Then
                ' Shows a no-data message by resource key, with all six substitution arguments
                ' left empty.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Exit Sub
            End If

            '全印刷情報クラスの宣言
            Dim printInfo As New PrintShijiDataInfo()

            ''印刷
            'DataSet作成

            printInfo.Add("ZaiPjHaifusakiOutputEdit", CType(Nothing, System.Data.DataSet), CObj(reportData))

            ' The single entry carries Nothing as its DataSet, so the report receives only the
            ' result object.
            Me.ReportStartCallingAuto(printInfo)

        Catch ex As System.Exception

            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        Finally

            Me.CloseProgress()
            reportData = Nothing
        End Try
    End Sub
#End Region

#Region "F12キー処理"
    Private Sub frmZaiPjHaifusakiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' F12 closes only this form.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "システム全終了"
    Private Sub frmZaiPjHaifusakiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Shift+F12 closes every open form through the shared controller instance.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

End Class
