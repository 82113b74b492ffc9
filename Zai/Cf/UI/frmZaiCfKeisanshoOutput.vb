' Prints a cash flow report after the user confirms any warnings, and closes either this form or
' every form. On F9, one logic gateway runs two data checks, and either can stop the run if the
' user answers No. A second gateway then builds the report data for the selected amount unit. That
' data is wrapped in print-instruction data and handed to the inherited report start. In each key
' handler, an exception shows an error message and the handler returns.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Util.Log
Imports Jalnorex.Ixvorio.Framework.Session
Imports Jalnorex.Ixvorio.Framework.Const
Imports Jalnorex.Ixvorio.Framework.Message
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway


''' <summary>
''' キャッシュ・フロー計算書出力[frmZaiCfKeisanshoOutput]
''' </summary>
Public Class frmZaiCfKeisanshoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#End Region

#Region "F9キー押下時処理"
    ''=========================================================================
    ''' <summary>
    '''F9キー押下時処理
    ''' </summary>
    ''-------------------------------------------------------------------------
    Private Sub frmZaiCfKeisanshoOutput_F9KeyDown() Handles Me.F9KeyDown

        ' An exception from either gateway or from report start shows the error and skips printing
        ' entirely.
        Try
            Dim logicGW As ZaiCfCalcLogicGW = New ZaiCfCalcLogicGW
            ' When this check returns True, the user must confirm before continuing; only an
            ' answer of No stops the run.
            Dim chk As Boolean = logicGW.CheckCFChosei(Me.UserContext)
            If chk = True Then
                Dim result As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfCheckChoseiGaku")
                If result = DialogResult.No Then
                    Exit Sub
                End If
            End If
            ' Only a flag of exactly 1 triggers the second confirmation; any other value goes
            ' straight on.
            Dim cfFlg As Integer = logicGW.GetCFData(Me.UserContext)
            If cfFlg = 1 Then
                Dim result As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDifferenceBsGenkinYokin")
                If result = DialogResult.No Then
                    Exit Sub
                End If
            End If

            ' If neither option is checked, the value stays at the Integer default 0, the same as
            ' choosing option 0.
            Dim kingaku_tanni As Integer

            If optKingakuTanni0.Checked = True Then
                kingaku_tanni = 0
            ElseIf optKingakuTanni1.Checked = True Then
                kingaku_tanni = 1
            End If

            '帳票データを設定
            Dim CsOutputCreateGW As ZaiCfKeisanshoOutputCreateLogicGW = _
                                        New ZaiCfKeisanshoOutputCreateLogicGW

            Dim rData As ZaiCfKeisanshoOutputResultData

            ' The unit chosen above, 0 or 1, is passed unchanged to the report data builder.
            rData = CsOutputCreateGW.CreateReportData(Me.UserContext, kingaku_tanni)

            '印刷データ作成
            Dim shijiData As New PrintShijiDataInfo
            ' The report name is registered together with the built data, and the middle argument
            ' is passed as Nothing.
            shijiData.Add("ZaiCfKeisanshoOutputEdit", Nothing, rData)

            ' Printing is delegated to the inherited base form method, using the assembled
            ' instruction data.
            Call Me.ReportStartCallingAuto(shijiData)

        Catch ex As Exception
            'エラーメッセージ表示
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex)
            Exit Sub
        End Try

    End Sub

#End Region


#Region "F12キー押下時処理"
    ''=========================================================================
    ''' <summary>
    '''F12キー押下時処理
    ''' </summary>
    ''-------------------------------------------------------------------------
    Private Sub frmZaiCfKeisanshoOutput_F12KeyDown() Handles Me.F12KeyDown

        ' Closes only this form, while the SF12 handler closes every form.
        Try
            ' -- [F12 起動時処理] 開始 -- ''

            '閉じる
            Me.Close()

            ' -- [F12 起動時処理] 終了 -- ''
        Catch ex As Exception
            'エラーメッセージ表示
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex)
            Exit Sub
        End Try

    End Sub

#End Region

#Region "SF12キー押下時処理"
    ''=========================================================================
    ''' <summary>
    '''SF12キー押下時処理
    ''' </summary>
    ''-------------------------------------------------------------------------
    Private Sub frmZaiCfKeisanshoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        ' Delegates to the shared FormController instance, so no form-specific cleanup runs here.
        Try
            '全てのフォームを終了に行く
            FormController.Instance.AllClose()

        Catch ex As Exception
            'エラーメッセージ表示
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex)
            Exit Sub
        End Try

    End Sub
#End Region

End Class
