' Prints a three-period comparison cash-flow statement from this form. F9 validates input and
' reads the amount-unit option. It then runs two checks through ZaiCfCalcLogicGW, each of which
' can ask the user to confirm or stop. Next it builds report data with the creation gateway, wraps
' it in print-instruction data under the printable class name, and starts the inherited report.
' F12 closes this form, Shift+F12 closes every form, and each handler reports its own exceptions.
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' The base form raises the function-key events handled below and supplies UserContext and
''' ReportStartCallingAuto.
''' </summary>
Public Class frmZaiCf3kiHikakuCFKeisanshoOutput
    Inherits frmZaiFwPrintShijiBase

#Region "定数"
    ''' <summary>
    ''' 印刷可能クラス定義（計算書）
    ''' </summary>
    Private Const HikakuCFKeisanshoClass As String = "ZaiCf3kiHikakuCFKeisanshoOutputEdit"

    ''' <summary>差額あり</summary>
    Private Const SagakuAri As Integer = 1

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#End Region

#Region "イベント処理"

    ''' <summary>
    ''' F9キー押下イベント
    ''' </summary>
    Private Sub frmZaiCf3kiHikakuCFKeisanshoOutput_F9KeyDown() Handles Me.F9KeyDown
        ' Any exception from validation, the checks, report building or printing goes to the catch
        ' below, so nothing is printed after a failure.
        Try
            Dim zaiCfCalc_lg As ZaiCfCalcLogicGW                            ' キャッシュ・フロー計算ロジッククラス
            Dim reportData As ZaiCf3kiHikakuCFKeisanshoOutputResultData     ' 計算書データクラス
            Dim data As PrintShijiDataInfo                                  ' 印刷指示データ
            Dim zaiCf3kiHikakuCFKeisanshoOutputCreateLogicGW As ZaiCf3kiHikakuCFKeisanshoOutputCreateLogicGW ' 3期比較キャッシュ・フロー計算書データ作成ロジッククラス
            ' Starts at 0 and stays 0 when neither unit option is checked, so that case builds the
            ' same report as option 0. With optKingakuTanni1 checked it becomes 1, and the value
            ' is passed to CreateReportData.
            Dim kingakuTanniKbn As Integer = 0                              ' 金額単位区分

            '入力チェック
            If Me.Validate = False Then
                '入力チェックでエラーがあった場合、処理中止
                Exit Sub
            End If

            '金額単位選択処理
            If Me.optKingakuTanni0.Checked = True Then
                kingakuTanniKbn = 0
            ElseIf Me.optKingakuTanni1.Checked = True Then
                kingakuTanniKbn = 1
            Else
                '処理なし
            End If

            'ロジッククラスのインスタンス生成その２
            zaiCfCalc_lg = New ZaiCfCalcLogicGW()

            ' キャッシュ・フロー調整の内容チェック
            If zaiCfCalc_lg.CheckCFChosei(Me.UserContext) = True Then
                ' メッセージボックス表示・処理方法確認
                If Windows.Forms.DialogResult.No.Equals(UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfCheckChoseiGaku")) Then
                    ' Only a No answer cancels, and any other answer moves on to the next check.
                    Exit Sub
                End If
            End If

            ' キャッシュ・フロー計算書データ作成テーブルの存在チェック
            If zaiCfCalc_lg.GetCFData(Me.UserContext) = 1 Then
                ' メッセージボックス表示・処理方法確認
                If Windows.Forms.DialogResult.No.Equals(UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDifferenceBsGenkinYokin")) Then
                    ' Only a return of exactly 1 triggers this prompt, and other values go
                    ' straight to building the report data.
                    Exit Sub
                End If
            End If

            'ロジッククラスのインスタンス生成
            zaiCf3kiHikakuCFKeisanshoOutputCreateLogicGW = New ZaiCf3kiHikakuCFKeisanshoOutputCreateLogicGW

            'データセットの作成
            reportData = zaiCf3kiHikakuCFKeisanshoOutputCreateLogicGW.CreateReportData(Me.UserContext, kingakuTanniKbn)

            '印刷指示データの作成
            data = New PrintShijiDataInfo()

            '印刷指示データの設定
            data.Add(HikakuCFKeisanshoClass, Nothing, reportData)

            ' 印刷処理
            Me.ReportStartCallingAuto(data)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下イベント
    ''' </summary>
    Private Sub frmZaiCf3kiHikakuCFKeisanshoOutput_F12KeyDown() Handles Me.F12KeyDown
        ' Closes only this form, while the Shift+F12 handler closes all open forms.
        Try
            'アクティブ画面を閉じる
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下イベント
    ''' </summary>
    Private Sub frmZaiCf3kiHikakuCFKeisanshoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            '全画面を閉じる
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

End Class
