' Screen that prints one report from data fetched by a service gateway, driven by function keys
' handled from the base print form. F9 asks the gateway for report data with the current user
' context and either passes it to the base print routine or shows a no-data message. F12 closes
' this form and Shift+F12 closes every form through the shared controller. Each handler catches
' its own exceptions and shows them in an error dialog.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' 調整科目一覧表出力 画面クラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.2.0")>
Public Class frmZaiCfChoseiKamokuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数宣言"
    ''' <summary>帳票タイトル</summary>
    Private Const ReportName As String = "ZaiCfChoseiKamokuOutputEdit"
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

#Region "F9キー：印刷処理実行"
    ''' <summary>
    ''' F9キー：印刷処理実行
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiCfChoseiKamokuOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Try
            'サービスゲートウェイ呼び出し
            Dim CreateLogicGW As New ServiceGateway.ZaiCfChoseiKamokuOutputCreateLogicGW
            'データクラス
            Dim ResultData As New Data.ZaiCfChoseiKamokuOutputResultData

            'データ取得
            ResultData = CreateLogicGW.CreateReportData(Me.UserContext)

            ' AndAlso reads OutputDataFlg only when a result exists, and a result whose flag is
            ' False is handled the same as no result at all.
            If Not ResultData Is Nothing AndAlso ResultData.OutputDataFlg Then
                Dim InfoCf As New PrintShijiDataInfo
                ' The data is registered under the ReportName key, with Nothing as the second
                ' argument.
                InfoCf.Add(ReportName, Nothing, ResultData)
                ' The collected print entries go to the base-class routine that starts printing.
                ReportStartCallingAuto(InfoCf)
            Else
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
            End If

        Catch ex As Exception
            ' Any failure from the gateway call or printing ends here, so the key press never
            ' raises an unhandled error.
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "F12キー：画面終了処理"
    ''' <summary>
    ''' F12キー：画面終了処理 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiCfChoseiKamokuOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub
#End Region

#Region "SF12キー：システム全終了時の処理"
    ''' <summary>
    ''' SF12キー：システム全終了時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiCfChoseiKamokuOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' Shift+F12 closes all open forms through the shared controller instance, not just
            ' this one.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

End Class
