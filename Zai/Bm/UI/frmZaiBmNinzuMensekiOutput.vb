' A print-instruction screen built on the shared print base form. On load it registers a single
' report ID with the base form's report list. F9 fetches report data through the service gateway
' and checks the result's output flag: if it is off, a no-data message is shown; if it is on, the
' data is wrapped in a print payload and handed to the base form's automatic print start. F12
' closes this form and Shift+F12 closes every form through the form controller. Each handler
' catches its own exceptions and shows an error message instead of letting them propagate.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' バージョン管理
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.2")> _
Public Class frmZaiBmNinzuMensekiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Private Sub frmZaiBmNinzuMensekiOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            '帳票一覧の取得
            Dim strReports() As String = {"BmNinzuMenseki"}
            ' Only one report ID is listed, so the base form's report list is built from this
            ' single entry.
            Me.GetReportList(strReports)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "F9(印刷)ボタン"
    '
    '  内容：F9ボタンの処理
    ' 
    Private Sub frmZaiBmNinzuMensekiOutput_F9KeyDown() Handles MyBase.F9KeyDown
        ' Declared outside the Try so the Finally block can clear both variables even when
        ' creation or the data call throws.
        Dim service As Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway.ZaiBmNinzuMensekiOutputCreatLogicGW
        Dim data As Jalnorex.Ixvorio.Zai.Bm.Data.ZaiBmNinzuMensekiOutputResultData
        Try
            service = New Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway.ZaiBmNinzuMensekiOutputCreatLogicGW

            'データ取得
            data = service.CreateReportData(Me.UserContext)

            'データ件数チェック
            If data.OutputDataFlg = False Then
                ' The message is looked up by its resource key with empty substitution arguments,
                ' then the handler returns before any print payload is built; the Finally block
                ' still runs.
                Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Exit Sub
            End If

            Dim s As New Framework.Report.Engine.PrintShijiDataInfo

            'リストグリッドのデータを印刷イベント項目に追加する
            s.Add("ZaiBmNinzuMensekiOutputEdit", Nothing, data)

            'メイン項目とリストグリッド項目を印刷処理に渡す
            Me.ReportStartCallingAuto(s)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs on every exit path, including the early Exit Sub for the no-data case.
            service = Nothing
            data = Nothing
        End Try
    End Sub
#End Region

#Region "F12ボタン"
    '
    '  内容：F12ボタンの処理
    ' 
    Private Sub frmZaiBmNinzuMensekiOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try

            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "SF12ボタン"
    '
    '  内容：SF12ボタンの処理(全画面を終了)
    ' 
    Private Sub frmZaiBmNinzuMensekiOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try

            ' Closes every form the controller manages, not just this one as F12 does.
            Framework.UI.FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

End Class
