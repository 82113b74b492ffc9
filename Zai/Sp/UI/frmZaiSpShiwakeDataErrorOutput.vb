' Shows output options for the error data handed to this form and prints that data as a report.
' Load casts the form's DataHolder into shiwakeDataErrorHolder. F9 copies the holder's date and
' error data, plus the two radio-button choices, into a ZaiSpShiwakeDataErrorOutputData. It passes
' that to a service gateway, which returns report data for ReportStartCallingAuto. F9 reads the
' field that Load sets, so Load must run first. F12 closes this form and Shift+F12 calls
' FormController.Instance.AllClose.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

<ClassVersion("1.2.0")> _
Public Class frmZaiSpShiwakeDataErrorOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>仕訳データエラーのデータホルダー</summary>
    Private shiwakeDataErrorHolder As ZaiSpShiwakeDataErrorHolder

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loadイベント
    ''' </summary>
    Private Sub frmZaiSpShiwakeDataErrorOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'ホルダーの内容を取得    
            Me.shiwakeDataErrorHolder = CType(Me.DataHolder, ZaiSpShiwakeDataErrorHolder)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面起動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub
    ''' <summary>
    ''' F9:出力開始を押された時の処理
    ''' </summary>
    Private Sub frmZaiSpShiwakeDataErrorOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Try

            '抽出条件保持情報の設定
            Dim output As New ZaiSpShiwakeDataErrorOutputData()
            output.JisshiDate = shiwakeDataErrorHolder.JisshiDate
            output.ShiwakeErrorData = shiwakeDataErrorHolder.ShiwakeErrorData

            ' If neither option of a pair is checked, the flag keeps the value the new output
            ' object already holds.
            If optUserNameOutput0.Checked = True Then
                output.UserNameOutputKbn = True
            ElseIf optUserNameOutput1.Checked = True Then
                output.UserNameOutputKbn = False
            End If

            If optJisshiOutput0.Checked = True Then
                output.JisshiOutputKbn = True
            ElseIf optJisshiOutput1.Checked = True Then
                output.JisshiOutputKbn = False
            End If

            '帳票データを取得
            Dim outputData As ZaiSpShiwakeDataErrorOutputResultData
            ' A failure in building the report data is caught below, so ReportStartCallingAuto is
            ' not reached and nothing is printed.
            outputData = (New ServiceGateway.ZaiSpShiwakeDataErrorOutputCreateLogicGW).CreateReportData(Me.UserContext, output)

            Dim printInfo As New PrintShijiDataInfo()
            printInfo.Add("ZaiSpShiwakeDataErrorOutputEdit", Nothing, outputData)


            'レポートエンジンの実行（この後、サーバーと通信する）
            ReportStartCallingAuto(printInfo)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始実行時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了を押された時の処理
    ''' </summary>
    Private Sub frmZaiSpShiwakeDataErrorOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' SF12:全終了を押された時の処理
    ''' </summary>
    Private Sub frmZaiSpShiwakeDataErrorOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' Unlike F12, this does not close this form with Me.Close but goes through
            ' FormController.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
