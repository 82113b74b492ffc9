' Collects an output month range (from/to) plus closing-entry and amount-unit options, validates
' them, and asks a logic gateway to build five-period comparison profit-and-loss report data,
' which is then passed to the base print form for output. On load, the report list is fetched for
' this menu's group code. On F9, control runs through Validate, IsValidInputData, SetInputData,
' CreateReportData, and then either ReportStartCallingAuto or a no-data message. F6 opens the
' output-style dialog, F12 closes this form, and SF12 closes all forms.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Public Class frmZaiKsGokiTaihiSonnekiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    '定数宣言
    Private Const KsGokiTaihiSonneki As String = "KsGokiTaihiSonneki"   'メニューコード
    ''' <summary>
    ''' Passed as the report id to PrintShijiDataInfo.Add in the F9 handler, paired with the result
    ''' data it should render.
    ''' </summary>
    Private Const ZaiKsGokiTaihiSonnekiOutputEdit As String = "ZaiKsGokiTaihiSonnekiOutputEdit"   'ReportId
    ''' <summary>
    ''' The numeric values do not follow the option index: optKessanShiwake0 sends Fukumu (1) and
    ''' optKessanShiwake1 sends Fukumanai (0).
    ''' </summary>
    Private Const Fukumu As Integer = 1  '決算仕訳を含む選択値
    Private Const Fukumanai As Integer = 0  '決算仕訳を含まない選択値
    ''' <summary>
    ''' These follow the option index: optOutputTanni0 sends Yen (0) and optOutputTanni1 sends
    ''' Senyen (1).
    ''' </summary>
    Private Const Yen As Integer = 0  '金額単位が円選択値
    Private Const Senyen As Integer = 1  '金額単位が千円選択値
    ''' <summary>
    ''' Sent unchanged in every request built by SetInputData.
    ''' </summary>
    Private Const OutputKbn As Integer = 2 '出力区分選択値(五期対比損益計算書出力処理起動)

    ''' <summary>
    ''' These message codes are shown through UIUtil.ShowMessage with six empty substitution
    ''' strings.
    ''' </summary>
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData"    '出力対象データなしエラーコード
    Private Const ErrJiOver As String = "Zai_Err_JiOver"              '自＞至時エラーコード
    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni"          '月範囲エラーコード

#Region "フォームデザイナーで使うイベント"
    '------------------------------------------------------------------------------
    '　機能：フォームロード時処理
    '　引数：
    '　　　：sender　：起動側のオブジェクト
    '　　　：e       ：イベント引数
    '　戻値：
    '------------------------------------------------------------------------------
    Private Sub frmZaiKsGokiTaihiSonnekiOutput_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Holds one element only, the menu code, so the report list is limited to this menu's
        ' reports.
        Dim groupCode() As String '帳票一覧取得時に利用するグループコード

        Try

            '帳票一覧の取得
            groupCode = {KsGokiTaihiSonneki}
            Me.GetReportList(groupCode)

        Catch ex As Exception
            ' The exception is reported and swallowed here, not rethrown.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    '------------------------------------------------------------------------------
    '　機能：出力様式ボタン押下時の処理(F6キー)
    '　引数：
    '　　　：
    '　戻値：
    '------------------------------------------------------------------------------
    Private Sub frmZaiGokiTaihiSonnekiOutput_F6KeyDown() Handles Me.F6KeyDown

        Try
            '帳票一覧画面の表示
            Using frm As New frmZaiFw2PrintStyleInput()
                '表示
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力様式登録・訂正画面の呼び出し処理でエラーが発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


    '------------------------------------------------------------------------------
    '　機能：印刷ボタン押下時の処理(F9キー)
    '　引数：
    '　　　：
    '　戻値：
    '------------------------------------------------------------------------------
    Private Sub frmZaiGokiTaihiSonnekiOutput_F9KeyDown() Handles Me.F9KeyDown
        Dim printShijiDataInfo As PrintShijiDataInfo
        Dim printShijiData As ZaiKsGokiTaihiInputData
        Dim resultData As ZaiKsGokiTaihiOutputResultData
        Dim logicGw As ZaiKsGokiTaihiOutputCreateLogicGW

        Try
            ' Validate runs first so a control still being edited is validated before its value is
            ' read; if validation is cancelled, nothing is printed.
            If Not Me.Validate() Then
                Return
            End If

            '入力チェック
            If (Me.IsValidInputData() = True) Then
                '　エラーありの場合Returnする
                Return
            End If

            ShowProgress()

            '印刷指示データクラスのセット
            printShijiData = SetInputData()
            resultData = New ZaiKsGokiTaihiOutputResultData
            printShijiDataInfo = New PrintShijiDataInfo

            'レポート作成のロジックGWインスタンス生成
            logicGw = New ZaiKsGokiTaihiOutputCreateLogicGW

            '印刷指示データクラスを引数に、レポート作成Logic
            'GW(ZaiKsGokiTaihiOutputCreateLogicGW)のCretateReportDataメソッドをコールする
            resultData = logicGw.CreateReportData(Me.UserContext, printShijiData)
            ' Closing here lets the report or the no-data message appear without the progress
            ' display; the Finally block closes it again, which covers an exception from
            ' CreateReportData.
            CloseProgress()
            ' A Nothing result and a result with OutputDataFlg False are both treated as "no data"
            ' and only show ErrOutputNoData.
            If resultData IsNot Nothing AndAlso resultData.OutputDataFlg = True Then
                '取得したレポートデータをもとに帳票を表示
                printShijiDataInfo.Add(ZaiKsGokiTaihiSonnekiOutputEdit, Nothing, resultData)
                Me.ReportStartCallingAuto(printShijiDataInfo)
            Else
                UIUtil.ShowMessage(Me.UserContext, ErrOutputNoData, "", "", "", "", "", "")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            CloseProgress()
        End Try

    End Sub

    '------------------------------------------------------------------------------
    '　機能：終了ボタン押下時の処理(F12キー)
    '　引数：
    '　　　：
    '　戻値：
    '------------------------------------------------------------------------------
    Private Sub frmZaiGokiTaihiSonnekiOutput_F12KeyDown() Handles Me.F12KeyDown

        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    '------------------------------------------------------------------------------
    '　機能：システム全体の終了を行う(SF12キー)
    '　引数：
    '　　　：
    '　戻値：
    '------------------------------------------------------------------------------
    Private Sub frmZaiHjShukeiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Everything is closed only if validation of the active control succeeds.
            If Me.Validate() = True Then
                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' EnterKeyMode(フォーカス遷移後フォーカスのあるコンポーネントを全選択)において
    ''' フォーカス遷移時以外でEnterキーが押された場合に最初に呼ばれる; EnterKeyModeを
    ''' EnterKeyEventArgsで取得し、その値によって処理を分岐することができる
    ''' </summary>
    ''' <param name="sender">              イベント発生元のコントロール
    ''' </param>
    ''' <param name="e">                   イベント引数オブジェクト
    ''' </param>
    Private Sub uclOutputToMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' If the to-month is left empty when Enter is pressed, it is filled with the
            ' from-month, giving a single-month range. For example, from 4 and to empty gives 4 to
            ' 4. If the from-month is also empty, the to-month stays Nothing and
            ' CheckToOutputMonthEmpty reports it on print.
            If (e.Key = ExitKeys.Enter) Then
                If uclToOutputMonth.Value Is Nothing Then
                    uclToOutputMonth.Value = uclFromOutputMonth.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Enter押下時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' コードガイドからデータが取得された後処理する
    ''' </summary>
    ''' <param name="selectData">取得されたデータ
    ''' </param>
    Private Sub uclControl_GuideSelected(ByVal selectData As DataSet) Handles uclFromOutputMonth.GuideSelected, uclToOutputMonth.GuideSelected
        ' After a guide pick, focus moves forward to the next tab-stop control, searching nested
        ' containers and wrapping at the end.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

#End Region

#Region "内部処理"
    '------------------------------------------------------------------------------
    '　機能：入力チェック
    '　引数：
    '　　　：
    '　戻値： True:入力エラー　/ False:入力正常
    '------------------------------------------------------------------------------
    Private Function IsValidInputData() As Boolean

        '　エラー表示クリア
        uclFromOutputMonth.ClearError()
        ' Both error marks are cleared first, so marks from a previous failed attempt don't stay
        ' after the input is corrected.
        uclToOutputMonth.ClearError()

        '　(出力月)
        If Me.CheckFromOutputMonthEmpty() = True Then
            ' Checks stop at the first failure, so only one message is shown and only one control
            ' gets focus.
            Return True
        End If

        '　(出力月)
        If Me.CheckToOutputMonthEmpty() = True OrElse Me.CheckToOutputMonthKikbn() = True Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' 出力月自の入力チェックを行う
    ''' </summary>
    ''' <returns>エラーあり:True/エラーなし:False</returns>
    ''' <remarks></remarks>
    Private Function CheckFromOutputMonthEmpty() As Boolean

        If uclFromOutputMonth.Value Is Nothing Then
            uclFromOutputMonth.SetError()
            ' An empty from-month is reported with the month-range code, not a separate
            ' required-field code.
            UIUtil.ShowMessage(Me.UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 出力月至の入力チェックを行う
    ''' </summary>
    ''' <returns>エラーあり:True/エラーなし:False</returns>
    ''' <remarks></remarks>
    Private Function CheckToOutputMonthEmpty() As Boolean

        If uclToOutputMonth.Value Is Nothing Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 出力月自月至月の期間チェックを行う
    ''' </summary>
    ''' <returns>エラーあり:True/エラーなし:False</returns>
    ''' <remarks></remarks>
    Private Function CheckToOutputMonthKikbn() As Boolean

        ' The GetTsukisu values are compared, not the raw Value. From 5 and to 3 fails with
        ' ErrJiOver, while equal values pass as a one-month range.
        If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 印刷指示データをセットする
    ''' </summary>
    ''' <returns>印刷指示データ</returns>
    ''' <remarks></remarks>
    Private Function SetInputData() As ZaiKsGokiTaihiInputData

        ' The month values come from the same GetTsukisu calls that were validated. If neither
        ' option in a group is checked, that property keeps its default value.
        Dim result As New ZaiKsGokiTaihiInputData

        '月(自)
        result.TsukisuFrom = uclFromOutputMonth.GetTsukisu
        '月(至)
        result.TsukisuTo = uclToOutputMonth.GetTsukisu

        '決算仕訳区分
        If optKessanShiwake0.Checked Then
            '決算仕訳を含む
            result.KessanShiwakeKbn = Fukumu
        ElseIf optKessanShiwake1.Checked Then
            '決算仕訳を含まない
            result.KessanShiwakeKbn = Fukumanai
        End If

        '金額単位
        If optOutputTanni0.Checked Then
            '金額単位が円なら
            result.KingakuTanni = Yen
        ElseIf optOutputTanni1.Checked Then
            '金額単位が千円なら
            result.KingakuTanni = Senyen
        End If

        '出力区分（集計処理起動）をセット
        result.OutputKbn = OutputKbn

        ' The returned object is the only input CreateReportData receives besides the user
        ' context.
        Return result
    End Function

#End Region
End Class
