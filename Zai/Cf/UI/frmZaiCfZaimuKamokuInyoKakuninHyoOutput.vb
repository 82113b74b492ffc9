' Builds a report from the F9 key once the form validates, and closes this form or every open form
' from F12 and SF12. The create gateway returns the report data. That data is started through
' ReportStartCallingAuto under zaimuCFInyoClass only when it exists and its OutputDataFlg is set.
' Otherwise a no-data message is shown, and no progress display or confirmation step is involved.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Public Class frmZaiCfZaimuKamokuInyoKakuninHyoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"
    '帳票フォームクラス名
    Private Const zaimuCFInyoClass As String = "ZaiCfZaimuKamokuInyoKakuninHyoOutputEdit"
#End Region

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#Region "NOFWK パフォーマンス改善"
    Private Sub frmZaiCfZaimuKamokuInyoKakuninHyoOutput_F9KeyDown() Handles Me.F9KeyDown

        Try
            ' When Validate returns False, nothing is built or shown.
            If Me.Validate() Then
                '帳票データを作成する
                Dim createLogicGw As New ServiceGateway.ZaiCfZaimuKamokuInyoKakuninHyoOutputCreateLogicGW
                Dim data = createLogicGw.CreateReportData(UserContext)

                Dim pso As PrintShijiDataInfo

                ' AndAlso short-circuits, so OutputDataFlg is read only when data is not Nothing;
                ' a Nothing result and a cleared flag both lead to the no-data message.
                If Not data Is Nothing AndAlso data.OutputDataFlg Then
                    pso = New PrintShijiDataInfo
                    pso.Add(zaimuCFInyoClass, Nothing, data)

                    'REPORT-119 帳票起動する
                    ReportStartCallingAuto(pso)
                Else
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData",
                                               "", "", "",
                                               "", "", "")
                End If
            End If

        Catch ex As Exception
            '共通エラー処理
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。",
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' F12 closes only this form; errors while closing are shown to the user rather than thrown.
    ''' </summary>
    Private Sub frmZaiCfZaimuKamokuInyoKakuninHyoOutput_F12KeyDown() Handles Me.F12KeyDown

        Try
            '処理終了
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF12 closes every open form through FormController.
    ''' </summary>
    Private Sub frmZaiCfZaimuKamokuInyoKakuninHyoOutput_SF12KeyDown() Handles Me.SF12KeyDown

        Try
            'すべての画面を終了する
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region


End Class
