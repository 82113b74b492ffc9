' Runs the F9 output of the project management list: it checks the input and calculation errors
' for the chosen month and output type, then builds the report data through the gateway and passes
' it to the print instruction flow. Any early exit or exception ends in the Finally block, which
' closes the progress display and drops the dataset.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Pj.UI.Common
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Partial Public Class frmZaiPjKanriOutput
    Inherits frmZaiPjPrintShijiBase

#Region "プロジェクト管理一覧表画面処理"
    ''' <summary>
    ''' F9キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjKanriOutput_F9KeyDown() Handles Me.F9KeyDown

        Dim dsReport As ZaiPjKanriOutputResultData

        Try

            ' Validate runs control validation, so a False result stops the output before any data
            ' checks.
            If Not Me.Validate Then
                Exit Sub
            End If

            '入力エラーがある場合は終了
            If Not IsValidInputData() Then
                Exit Sub
            End If

            '計算エラーチェックを行う
            If IsProjectCalcErr(uclToOutputMonth.GetTsukisu _
                                       , IIf(Me.optOutputKbn1.Checked, "0", "1") _
                                       , True) Then Exit Sub


            ShowProgress()

            '帳票データ取得
            Dim logic As New ZaiPjKanriOutputCreateLogicGW
            dsReport = logic.CreateReportData(UserContext, PjCommonInputData)

            ' Progress is closed here and again in Finally, and the second call covers an
            ' exception thrown by CreateReportData.
            CloseProgress()

            '対象データなしの場合、メッセージを表示して終了
            If dsReport.OutputDataFlg = False Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData")
                Exit Sub
            End If

            '帳票出力指示呼び出し
            Dim printinfo As New PrintShijiDataInfo
            ' The report data is handed over as Object under the name "ZaiPjKanriOutputEdit", with
            ' Nothing as the second argument.
            printinfo.Add("ZaiPjKanriOutputEdit", Nothing, _
                CType(dsReport, Object))
            ReportStartCallingAuto(printinfo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex)
        Finally
            CloseProgress()
            dsReport = Nothing
        End Try

    End Sub
#End Region

End Class
