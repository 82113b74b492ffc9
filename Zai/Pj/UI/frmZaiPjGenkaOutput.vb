' Prints the project cost list when F9 is pressed. The form's input and the project period
' calculation are checked first. Then, behind a progress dialog, a gateway builds report data from
' the user context and the shared input. If there is no data, a message is shown; otherwise the
' data is passed to the report engine.
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine


''' <summary>
''' プロジェクト原価一覧表出力画面クラス
''' </summary>
Public Class frmZaiPjGenkaOutput
    Inherits frmZaiPjPrintShijiBase

#Region " プロジェクト原価一覧表出力 "

    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' プロジェクト原価一覧表出力
    ''' </summary>
    Private Sub frmZaiPjOutput_F9KeyDown() Handles MyBase.F9KeyDown

        Dim GenkaOutputLogicGW As ZaiPjGenkaOutputCreateLogicGW
        Dim PrintData As ZaiPjGenkaOutputResultData = Nothing

        Try
            ' OrElse skips IsValidInputData when the form's Validate call fails.
            If Not Me.Validate OrElse Not Me.IsValidInputData Then
                Exit Sub
            End If

            'プロジェクト期間計算エラーの判定処理
            If Me.IsProjectCalcErr(Me.uclToOutputMonth.GetTsukisu, CStr(IIf(Me.optOutputKbn1.Checked, "0", "1")), True) Then
                Exit Sub
            End If

            '進捗ダイアログ表示
            Me.ShowProgress()

            'データ検索処理・印刷指示データ指定
            GenkaOutputLogicGW = New ZaiPjGenkaOutputCreateLogicGW

            PrintData = GenkaOutputLogicGW.CreateReportData(Me.UserContext, Me.PjCommonInputData)

            '進捗ダイアログを閉じる
            Me.CloseProgress()

            ' OutputDataFlg False means no rows were found, so a message is shown and the report
            ' engine is never called.
            If PrintData.OutputDataFlg = False Then
                'データが０件の時の処理
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "")
                Exit Sub
            End If

            '印刷指示データ作成
            Dim takedPrintShijiDataInf As PrintShijiDataInfo = New PrintShijiDataInfo

            ' The result object is registered under this edit name for the report engine to use.
            takedPrintShijiDataInf.Add("ZaiPjGenkaOutputEdit", Nothing, PrintData)

            '帳票エンジン呼出
            ReportStartCallingAuto(takedPrintShijiDataInf)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex)
        Finally
            ' Repeated here so the progress dialog also closes when CreateReportData throws before
            ' the earlier close.
            Me.CloseProgress()
            If Not PrintData Is Nothing Then PrintData = Nothing
        End Try
    End Sub

#End Region

End Class
