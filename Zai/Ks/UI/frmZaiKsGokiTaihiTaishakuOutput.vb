' Prints a report from the months and options entered on this form, on top of the inherited
' print-instruction base form. On load it fetches the report list for a single report group code.
' F9 runs the base Validate and then the month-range checks. If both pass, it builds an input
' object from the controls and sends it through a service gateway. The result goes to the
' inherited automatic print start, or a no-data message is shown. F6 opens the print-style dialog,
' F12 closes this form and Shift+F12 closes every form through FormController.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports GrapeCity.Win.Input

Public Class frmZaiKsGokiTaihiTaishakuOutput
    Inherits frmZaiFwPrintShijiBase


    '----------------------------------------------------------------------------------------------
    '2010/07/26 定数宣言追加------------------------------------------------------------------------
    '----------------------------------------------------------------------------------------------
#Region "定数"
    ''' <summary>
    ''' Values stored in KessanShiwakeKbn: 1 when optKessanShiwake0 is checked, 0 when
    ''' optKessanShiwake1 is checked.
    ''' </summary>
    Private Const Fukumu As Integer = 1
    Private Const Fukumanai As Integer = 0
    ''' <summary>
    ''' Values stored in KingakuTanni: 0 when optOutputTanni0 is checked, 1 when optOutputTanni1 is
    ''' checked.
    ''' </summary>
    Private Const Yen As Integer = 0
    Private Const SenYen As Integer = 1
    ''' <summary>
    ''' These are message IDs, not message text; UIUtil.ShowMessage resolves them together with
    ''' UserContext.
    ''' </summary>
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData"    'ｴﾗｰﾒｯｾｰｼﾞID（データなし）
    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni"        'ｴﾗｰﾒｯｾｰｼﾞID（月範囲入力チェック）
    Private Const ErrJiOver As String = "Zai_Err_JiOver"                'ｴﾗｰﾒｯｾｰｼﾞID（自月より自月まで範囲外）
    ''' <summary>
    ''' Passed to GetReportList at load as a one-element group-code array.
    ''' </summary>
    Private Const KsGokiTaihiTaishaku As String = "KsGokiTaihiTaishaku" '帳票グループコード
    ''' <summary>
    ''' Fixed value copied into every input object built for this form.
    ''' </summary>
    Private Const OutputKbn As Integer = 1                              '出力区分
#End Region

#Region "##コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/07/05 新規作成
    ''' </history>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で、初期化を追加します。

    End Sub

#End Region


#Region "##イベント処理"

    ''' <summary>
    ''' 五期対比貸借対照表出力のロード時に実行されるイベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータを格納しているオブジェクト</param>
    ''' <remarks></remarks>
    ''' <history>2010/07/29 新規追加</history>
    Private Sub frmZaiKsGokiTaihiTaishakuOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Any failure while loading the report list is shown in a dialog, and the form still
        ' opens.
        Try
            'ｸﾞﾙｰﾌﾟｺｰﾄﾞ
            Dim groupCode() As String = {KsGokiTaihiTaishaku}

            GetReportList(groupCode)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' F6キー処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/07/29 新規作成
    ''' </history>
    Private Sub frmZaiKsGokiTaihiTaishakuOutput_F6KeyDown() Handles MyBase.F6KeyDown

        ' The Using block disposes the style dialog once the modal ShowDialog call returns.
        Try
            'protFormインスタンス生成
            Using protForm As New frmZaiFw2PrintStyleInput()

                '出力様式登録・訂正(ZAI035)
                FormController.Instance.ShowDialog(protForm, Me, Nothing)

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力様式登録・訂正画面の呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F9キー処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/07/29 新規作成
    ''' </history>
    Private Sub frmZaiKsGokiTaihiTaishakuOutput_F9KeyDown() Handles Me.F9KeyDown

        Dim printShijiDataInfo As PrintShijiDataInfo                        '印刷指示データ
        Dim serviceGateway As ZaiKsGokiTaihiOutputCreateLogicGW             '五期対比貸借対照表出力データ作成LogicGW
        Dim outputData As ZaiKsGokiTaihiInputData                           '五期対比貸借対照表出力データ
        Dim resultData As ZaiKsGokiTaihiOutputResultData                    '結果データ

        ' IsValidInputData returns True on error, so the Not lets only error-free input through.
        ' AndAlso skips the month checks, and their messages, when the base Validate fails.
        Try

            '入力された出力條件(月範囲・決算仕訳・金額単位)が適正な場合のみ処理を実行
            If Validate() AndAlso Not IsValidInputData() Then

                ' Progress is shown only around the gateway call. It is closed again in Finally so
                ' it does not stay open if CreateReportData throws.
                ShowProgress()

                ' This instance is replaced by the gateway's return value a few lines below.
                resultData = New ZaiKsGokiTaihiOutputResultData
                printShijiDataInfo = New PrintShijiDataInfo

                '五期対比貸借対照表出力データ作成処理
                serviceGateway = New ZaiKsGokiTaihiOutputCreateLogicGW
                outputData = SetZaiKsGokiTaihiTaishakuOutputData()
                ' The gateway receives the user context with the input, and its result may be
                ' Nothing.
                resultData = serviceGateway.CreateReportData(UserContext, outputData)

                CloseProgress()

                ' A Nothing result and a result with OutputDataFlg False both end in the no-data
                ' message.
                If resultData IsNot Nothing AndAlso resultData.OutputDataFlg Then
                    '帳票データ有の場合、印刷処理実行
                    printShijiDataInfo.Add("ZaiKsGokiTaihiTaishakuOutputEdit", Nothing, resultData)
                    ' The result is registered under the edit key
                    ' "ZaiKsGokiTaihiTaishakuOutputEdit" before the inherited automatic print
                    ' start runs.
                    ReportStartCallingAuto(printShijiDataInfo)

                Else
                    '帳票データ無の場合、メッセージを表示
                    UIUtil.ShowMessage(Me.UserContext, ErrOutputNoData, "", "", "", "", "", "")

                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs on every path, including after the normal close above.
            CloseProgress()
        End Try

    End Sub


    ''' <summary>
    ''' F12キー処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/07/29 新規作成
    ''' </history>
    Private Sub frmZaiKsGokiTaihiTaishakuOutput_F12KeyDown() Handles Me.F12KeyDown
        ' Closing can raise events on this form, so failures there are caught and shown too.
        Try
            ' 自画面を閉じる
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' シフト＆F12キー処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/07/29 新規作成
    ''' </history>
    Private Sub frmZaiKsGokiTaihiTaishakuOutput_SF12KeyDown() Handles Me.SF12KeyDown
        ' Delegates closing of all open forms to the shared FormController instance.
        Try
            ' 全終了
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月　Enter押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/07/29 新規作成
    ''' </history>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Pressing Enter on an empty end month copies the start month into it. For example,
            ' start month 4 with an empty end month gives a one-month range of 4 to 4.
            If e.Key = ExitKeys.Enter AndAlso uclToOutputMonth.Value Is Nothing Then
                uclToOutputMonth.Value = uclFromOutputMonth.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Enter押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' GUIDE_CLICK(EventArgs e)にて、GUIDE画面からコントロールへのデータ受け渡し時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/07/23 新規作成
    ''' </history>
    Private Sub uclControl_GuideSelected(ByVal selectData As System.Data.DataSet) Handles _
       uclFromOutputMonth.GuideSelected, uclToOutputMonth.GuideSelected

        ' After a guide selection, focus moves forward to the next tab-stop control, searching
        ' nested controls and wrapping around at the end.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

    End Sub

#End Region

#Region "##メソッド"
    ''' <summary>
    ''' 入力された値が適正かを判定する
    ''' </summary>
    ''' <returns>結果(False：正常、True：エラー)</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/07/29 新規作成
    ''' </history>
    Private Function IsValidInputData() As Boolean

        'すべてのチェックをクリアする
        uclFromOutputMonth.ClearError()
        ' Error marks left from an earlier F9 are cleared first, so only the current problem is
        ' marked.
        uclToOutputMonth.ClearError()

        '出力月が指定されていることのチェックを行う
        If uclFromOutputMonth.Value Is Nothing Then
            ' The start month is checked before the end month, so only the first missing value is
            ' marked and focused. True here means an error.
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return True
        End If

        '出力月が指定されていることのチェックを行う
        If uclToOutputMonth.Value Is Nothing Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        End If

        '開始月と終了の範囲指定してない場合
        If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
            ' Months are compared by their GetTsukisu numbers. A start of 5 with an end of 3
            ' fails, while equal values pass as a single month.
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        End If

        ' False means every check passed, matching the inverted use in the F9 handler.
        Return False
    End Function

    ''' <summary>
    ''' 出力データを設定する
    ''' </summary>
    ''' <returns>設定した出力データ</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/07/09 新規追加
    ''' </history>
    Private Function SetZaiKsGokiTaihiTaishakuOutputData() As ZaiKsGokiTaihiInputData

        ' A new object is built on every call, so earlier print runs do not carry values into this
        ' one.
        Dim inputData As New ZaiKsGokiTaihiInputData   '出力データ

        '出力月
        inputData.TsukisuFrom = uclFromOutputMonth.GetTsukisu
        ' These are the same GetTsukisu numbers the range check compared, so From is never greater
        ' than To here.
        inputData.TsukisuTo = uclToOutputMonth.GetTsukisu
        '決算仕訳
        If optKessanShiwake0.Checked = True Then
            ' If neither option is checked, KessanShiwakeKbn is not assigned here.
            inputData.KessanShiwakeKbn = Fukumu
        ElseIf optKessanShiwake1.Checked = True Then
            inputData.KessanShiwakeKbn = Fukumanai
        End If
        '金額単位
        If optOutputTanni0.Checked = True Then
            ' As with the closing-entry option, no value is assigned here when neither unit option
            ' is checked.
            inputData.KingakuTanni = Yen
        ElseIf optOutputTanni1.Checked = True Then
            inputData.KingakuTanni = SenYen
        End If
        '出力区分
        inputData.OutputKbn = OutputKbn

        ' The caller passes this object straight to the gateway's CreateReportData.
        Return inputData
    End Function

#End Region

End Class
