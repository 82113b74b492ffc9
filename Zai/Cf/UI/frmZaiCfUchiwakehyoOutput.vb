' Builds a report from the F9 key, and closes this form or every open form from F12 and SF12. The
' F9 path reads the amount-unit option and runs two checks through ZaiCfCalcLogicGW, each of which
' may ask the user to confirm. It then has the create gateway build the report data and hands that
' data to ReportStartCallingAuto under UchiwakehyoChohyoClass. A progress display stays open from
' the start of that path until the data is built.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Public Class frmZaiCfUchiwakehyoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"
    ''' <summary>
    ''' Report class name paired with the built data when the data is added to PrintShijiDataInfo.
    ''' </summary>
    Private Const UchiwakehyoChohyoClass As String = "ZaiCfUchiwakehyoOutputEdit"
#End Region

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#Region "NOFWK パフォーマンス改善"
    Private Sub frmZaiCfUchiwakahyoOutput_F9KeyDown() Handles Me.F9KeyDown

        Try
            '処理中メッセージ表示
            ShowProgress()


            ' Stays 0, the Integer default, when neither option is checked, so only
            ' optKingakuTanni1 yields 1; the value goes unchanged to CreateReportData.
            Dim KinagakuTani As Integer
            If optKingakuTanni0.Checked Then
                KinagakuTani = 0
            ElseIf optKingakuTanni1.Checked Then
                KinagakuTani = 1
            End If

            Dim logicGW As New ServiceGateway.ZaiCfCalcLogicGW
            ' When CheckCFChosei returns True the user must confirm, and answering No stops the
            ' print before any data is built.
            If logicGW.CheckCFChosei(UserContext) Then
                If DialogResult.No = UIUtil.ShowMessage(UserContext,
                                                        "Zai_Con_CfCheckChoseiGaku",
                                                        "", "", "",
                                                        "", "", "") Then
                    ' Exit Sub inside Try still runs the Finally block, so the progress display is
                    ' closed on this early return.
                    Exit Sub
                End If
            End If

            ' Only a return value of exactly 1 triggers this second confirmation; any other value
            ' goes straight on to data creation.
            If logicGW.GetCFData(UserContext) = 1 Then
                If DialogResult.No = UIUtil.ShowMessage(UserContext,
                                                        "Zai_Con_CfDifferenceBsGenkinYokin",
                                                        "", "", "",
                                                        "", "", "") Then
                    Exit Sub
                End If

            End If


            '帳票データを作成する
            Dim createLogicGw As New ServiceGateway.ZaiCfUchiwakehyoOutputCreateLogicGW
            Dim data = createLogicGw.CreateReportData(UserContext, KinagakuTani)


            'データ作成が終わっているのでここまでをプログレス表示の対象とする
            CloseProgress()


            ' The data is registered under UchiwakehyoChohyoClass with Nothing as the second
            ' argument before the report is started.
            Dim pso As New Framework.Report.Engine.PrintShijiDataInfo
            pso.Add(UchiwakehyoChohyoClass, Nothing, data)

            'REPORT-119 帳票起動する
            ReportStartCallingAuto(pso)


        Catch ex As Exception
            '共通エラー処理
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。",
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Runs on every exit path, including both confirmation cancels and any exception, so
            ' the progress display is closed when the handler ends.
            CloseProgress()
        End Try


    End Sub

    ''' <summary>
    ''' F12 closes only this form; an exception while closing is shown to the user instead of
    ''' propagating.
    ''' </summary>
    Private Sub frmZaiCfUchiwakehyoOutput_F12KeyDown() Handles Me.F12KeyDown

        Try
            '処理終了
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF12 asks FormController to close all open forms, not just this one.
    ''' </summary>
    Private Sub frmZaiCfUchiwakehyoOutput_SF12KeyDown() Handles Me.SF12KeyDown

        Try
            'すべての画面を終了する
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region


End Class
