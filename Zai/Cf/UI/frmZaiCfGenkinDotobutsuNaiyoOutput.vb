' Builds and prints a report when F9 is pressed, after up to two confirmation prompts backed by
' ZaiCfCalcLogicGW checks, where answering No stops the print. The chosen amount-unit option is
' passed to ZaiCfGenkinDotobutsuNaiyoOutputCreateLogicGW, and its result is wrapped in print data
' for ReportStartCallingAuto. F12 closes this form and Shift+F12 asks FormController to close
' every form; each handler reports exceptions in a message box.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI

Public Class frmZaiCfGenkinDotobutsuNaiyoOutput

    Private Sub frmZaiCfGenkinDotobutsuNaiyoOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            Dim sGW As New Zai.Cf.UI.ServiceGateway.ZaiCfCalcLogicGW
            If sGW.CheckCFChosei(Me.UserContext) Then
                If Windows.Forms.DialogResult.No = ShowMessage(Me.UserContext, "Zai_Con_CfCheckChoseiGaku", "", "", "", "", "", "") Then
                    Return
                End If
            End If

            '同一勘定科目存在チェック
            If sGW.GetCFData(Me.UserContext) = 1 Then
                ' Only a return value of exactly 1 triggers this prompt; any other value goes
                ' straight on to printing.
                If Windows.Forms.DialogResult.No = ShowMessage(Me.UserContext, "Zai_Con_CfDifferenceBsGenkinYokin", "", "", "", "", "", "") Then
                    Return
                End If
            End If

            '金額単位設定
            Dim iKingaku As Integer = 0
            ' The first checked option wins; if neither is checked, iKingaku keeps its default of
            ' 0.
            Select Case True
                Case Me.optKingakuTanni0.Checked
                    iKingaku = 0
                Case Me.optKingakuTanni1.Checked
                    iKingaku = 1
            End Select

            Dim logicGw As New Zai.Cf.UI.ServiceGateway.ZaiCfGenkinDotobutsuNaiyoOutputCreateLogicGW
            Dim ZaiCfGenkinDotobutsuNaiyoOutputResultData As Zai.Cf.Data.ZaiCfGenkinDotobutsuNaiyoOutputResultData = logicGw.CreateReportData(Me.UserContext, iKingaku)
            Dim piData As New Framework.Report.Engine.PrintShijiDataInfo
            ' The result data is registered under the report key
            ' "ZaiCfGenkinDotobutsuNaiyoOutputEdit", with Nothing as the second argument.
            piData.Add("ZaiCfGenkinDotobutsuNaiyoOutputEdit", Nothing, ZaiCfGenkinDotobutsuNaiyoOutputResultData)

            Me.ReportStartCallingAuto(piData)
        Catch ex As Exception
            ' Any exception from the checks, the data build or the report start ends up here,
            ' ending the handler.
            ShowErrorMessage("印刷処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
            Return    'エラーなので処理中断
        End Try
    End Sub

    Private Sub frmZaiCfGenkinDotobutsuNaiyoOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
            Return    'エラーなので処理中断
        End Try
    End Sub

    Private Sub frmZaiCfGenkinDotobutsuNaiyoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
            Return    'エラーなので処理中断
        End Try
    End Sub

End Class
