' Print screen that builds report data on F9, closes itself on F12 and calls
' FormController.Instance.AllClose on SF12. F9 goes ahead only after Validate passes. The gateway
' ZaiCfKamokuOutputCreateLogicGW then returns the data for the current UserContext, and its
' OutputDataFlg decides between starting the report and showing a no-data message.
Option Strict On
Imports System.Windows.Forms

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway


''' <summary>
''' キャッシュ・フロー情報科目出力画面クラス
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class frmZaiCfKamokuOutput
    Inherits frmZaiFwPrintShijiBase

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' F9キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiCfKamokuOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Try
            If Me.Validate = True Then
                'レポート定義体の読込
                Dim reportData As ZaiCfKamokuOutputResultData
                Dim srvRrcportData As New ZaiCfKamokuOutputCreateLogicGW()
                ' The report is built from UserContext alone, and nothing typed on the screen is
                ' passed to the gateway here.
                reportData = srvRrcportData.CreateReportData(Me.UserContext)

                Dim pdi As New PrintShijiDataInfo()

                '帳票データを追加
                If reportData.OutputDataFlg = True Then
                    ' The data is added under the key ZaiCfKamokuOutputEdit, with Nothing as the
                    ' second argument, before ReportStartCallingAuto receives the list.
                    pdi.Add("ZaiCfKamokuOutputEdit", Nothing, reportData)
                    Me.ReportStartCallingAuto(pdi)
                Else
                    ' Reached when OutputDataFlg is False, so no report is started.
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                End If

                pdi = Nothing
            End If
        Catch ex As Exception
            ' A failure in validation, data building or report start is caught here and shown with
            ' its exception, so it does not escape the handler.
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiCfKamokuOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' SF12キー押下処理(全終了)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiCfKamokuOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

End Class
