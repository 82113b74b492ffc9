' Form whose F9 handler runs two checks on the cash flow data and asks the user whether to
' continue when either check flags a problem. Once past the checks, it builds report data and
' hands it to the base class to start printing. F12 closes this form, and Shift+F12 closes every
' form through the form controller. Each handler shows any exception in an error dialog instead of
' letting it escape.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' キャッシュ・フロー分析表出力クラス
''' </summary>
Public Class frmZaiCfBunsekiHyoOutput
    Inherits frmZaiFwPrintShijiBase

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Handles F9KeyDown event of the frmZaiCfBunsekiHyoOutput control.
    ''' </summary>
    Private Sub frmZaiCfBunsekiHyoOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Try
            'CF調整額が入力されていない、もしくは差額が0円でない場合、処理を中止する

            Dim zaiCfCalcLogic As New ZaiCfCalcLogicGW()
            ' AndAlso short-circuits, so the dialog appears only when CheckCFChosei returns True.
            ' Answering No aborts; any other answer moves on to the next check.
            If zaiCfCalcLogic.CheckCFChosei(Me.UserContext) = True AndAlso
                Windows.Forms.DialogResult.No = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfCheckChoseiGaku", "", "", "", "", "", "") Then

                'CF調整額が入力されていない、もしくは差額が0円でない場合、処理を中止する
                Return
            End If

            ' Same pattern: only a return value of exactly 1 prompts for confirmation, and any
            ' other value continues without asking.
            If zaiCfCalcLogic.GetCFData(Me.UserContext) = 1 AndAlso
                Windows.Forms.DialogResult.No = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDifferenceBsGenkinYokin", "", "", "", "", "", "") Then

                'CF調整額が入力されていない、もしくは差額が0円でない場合、処理を中止する
                Return
            End If

            Dim zaiCfBunsekiHyoXlsOutputLogic As New ZaiCfBunsekiHyoXlsOutputCreateLogicGW()
            ' Report data is created only after both checks have passed or been confirmed.
            Dim zaiCfBunsekiHyoXlsOutputResultData As ZaiCfBunsekiHyoXlsOutputResultData = zaiCfBunsekiHyoXlsOutputLogic.CreateReportData(Me.UserContext)

            Dim printInfo As New PrintShijiDataInfo()
            ' Registers the result data under this key, and ReportStartCallingAuto then consumes
            ' the collected entries.
            printInfo.Add("ZaiCfBunsekiHyoXlsOutputEdit", Nothing, zaiCfBunsekiHyoXlsOutputResultData)

            Me.ReportStartCallingAuto(printInfo)

        Catch ex As System.Exception
            ' Exceptions from the checks, data creation or printing all end here, so the form
            ' stays open after a failure.
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles F12KeyDown event of the frmZaiCfBunsekiHyoOutput control.
    ''' </summary>
    Private Sub frmZaiCfBunsekiHyoOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.Close()

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles SF12KeyDown event of the frmZaiCfBunsekiHyoOutput control.
    ''' </summary>
    Private Sub frmZaiCfBunsekiHyoOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            '全終了
            FormController.Instance.AllClose()
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
