' A print-instruction screen for the "BmBumon" report with the same load, print and close flow as
' the other print screens on the shared base form. The F9 flow is arranged differently. The
' gateway and result are created inside the Try, and the gateway is released right after the data
' call. The output-flag check chooses between showing the no-data message and printing, rather
' than exiting early. Afterwards the result reference is cleared. There is no Finally block, so
' the clearing steps are skipped whenever an exception is raised before they run.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' バージョン管理
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.2")> _
Public Class frmZaiBmOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Private Sub frmZaiBmOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            '帳票一覧の取得
            Dim strReports() As String = {"BmBumon"}
            Me.GetReportList(strReports)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "F9(印刷)ボタン"
    '
    '  内容：F9ボタンの処理
    ' 
    Private Sub frmZaiBmOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Try
            ''==================================================================================
            ''このコード(Dim)は必ず書く
            ''帳票データ作成とサービスゲートウェイは分けて記載すること
            Dim data As New Jalnorex.Ixvorio.Zai.Bm.Data.ZaiBmOutputResultData
            ' The New result object is replaced by the gateway's return value, so only the
            ' returned object is ever checked or printed.
            Dim service As New Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway.ZaiBmOutputCreateLogicGW
            ''==================================================================================

            Dim s As New Framework.Report.Engine.PrintShijiDataInfo

            'データ取得
            data = service.CreateReportData(Me.UserContext)
            ' Because there is no Finally block, an exception from CreateReportData skips this
            ' line and jumps straight to the Catch.
            service = Nothing

            'データ件数チェック
            If data.OutputDataFlg = False Then
                ' In the no-data branch nothing is added to the payload and printing is not
                ' started; control falls through to clearing the data reference.
                Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
            Else
                'リストグリッドのデータを印刷イベント項目に追加する
                s.Add("ZaiBmOutputEdit", Nothing, data)

                'メイン項目とリストグリッド項目を印刷処理に渡す
                Me.ReportStartCallingAuto(s)
            End If

            ' Reached in both the print and no-data branches, but not after an exception.
            data = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F12ボタン"
    '
    '  内容：F12ボタンの処理
    ' 
    Private Sub frmZaiBmOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try

            ' Only this form is closed, through the base class; other open forms stay open.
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
    Private Sub frmZaiBmOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try

            ' Unlike F12, this closes all forms held by the controller.
            Framework.UI.FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region


End Class
