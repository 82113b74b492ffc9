' Collects a start month, an end month and three option choices, checks them, and on F9 sends them
' through a gateway that builds report data, which is then handed to the report engine. Load
' registers this form's report group with GetReportList. F9 runs Validate, then IsValidInputData,
' GetInsatsuShijiData and the gateway's CreateReportData, and prints only when the result's
' OutputDataFlg is set. IsValidInputData returns True when a check fails, so callers go ahead only
' on False. F6 opens the print-style dialog, F12 closes this form and Shift+F12 closes every form
' through FormController.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine


Public Class frmZaiKsSankiHikakuSonnekiOutput

#Region "メンバー定数"

    'グループコード
    Private Const KsSankiHikakuSonneki As String = "KsSankiHikakuSonneki"

    '区分　0:含まない　1:含む
    Private Const Fukumu As Integer = 1
    Private Const Fukumanai As Integer = 0

    '区分　0:　円　１：千円
    Private Const Yen As Integer = 0
    Private Const SenYen As Integer = 1

    '区分　0:　累計　１：発生
    Private Const Ruikei As Integer = 0
    Private Const Hassei As Integer = 1

    '入力チェックエラーメッセージ
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData" '該当データがありません。
    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni" '月が範囲外です。
    Private Const ErrJiOver As String = "Zai_Err_JiOver" '次月は年度を越えています。
#End Region

#Region "プロパティ"
#End Region

#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "イベント"
    ''' <summary>
    ''' 画面ロード時の処理
    ''' </summary>
    Private Sub frmZaiKsKsSankiHikakuSonnekiOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim groupCode As String()

        Try

            '帳票識別コード設定
            groupCode = {KsSankiHikakuSonneki}
            Me.GetReportList(groupCode)



        Catch ex As Exception

            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Enter押下時の処理
    ''' </summary>
    Private Sub uclFromOutputMonth_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' This handler is wired to the end month only; when Enter leaves that field empty it
            ' copies the start month, so a one-month range needs a single entry.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                If uclToOutputMonth.Value Is Nothing Then
                    uclToOutputMonth.Value = uclFromOutputMonth.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Enter押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6押下時の処理
    ''' </summary>
    Private Sub frmZaiKsSankiHikakuSonnekiOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            Using frm As New frmZaiFw2PrintStyleInput
                ' Shown modally with this form as owner; Using disposes the dialog once it closes.
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力様式登録・訂正画面の呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9押下時の処理
    ''' </summary>
    Private Sub frmZaiKsSankiHikakuSonnekiOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            '画面入力チェック
            If Me.Validate Then
                ' Not is needed because IsValidInputData returns True when it finds an error.
                If Not IsValidInputData() Then
                    Me.ShowProgress()

                    '印刷指示データの設定
                    Dim inputData As ZaiKsSankiHikakuSonnekiOutputInputData = GetInsatsuShijiData()

                    Dim outputData As New ZaiKsSankiHikakuSonnekiOutputResultData

                    Dim gw As New ZaiKsSankiHikakuSonnekiOutputCreateLogicGW
                    outputData = gw.CreateReportData(Me.UserContext, inputData)

                    ' Closed before any message box is shown; the Finally block calls
                    ' CloseProgress again, which covers the early Exit Sub and any exception.
                    Me.CloseProgress()

                    ' 該当データがない場合、メッセージを表示して終了
                    If outputData.OutputDataFlg = False Then
                        UIUtil.ShowMessage(Me.UserContext, ErrOutputNoData, "", "", "", "", "", "")
                        Exit Sub
                    End If

                    '帳票出力

                    Dim printInfo As New PrintShijiDataInfo
                    ' The gateway result is added under this string key with Nothing as the second
                    ' argument, then ReportStartCallingAuto prints it.
                    printInfo.Add("ZaiKsSankiHikakuSonnekiOutputEditControl", Nothing, outputData)

                    Me.ReportStartCallingAuto(printInfo)

                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' F12押下時の処理
    ''' </summary>
    Private Sub frmZaiKsSankiHikakuSonnekiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F12押下時の処理
    ''' </summary>
    Private Sub frmZaiKsSankiHikakuSonnekiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ガイド選択時に、次項へフォーカスを移動する()
    ''' </summary>
    Private Sub uclControl_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected, _
    uclToOutputMonth.GuideSelected
        ' After a guide pick, focus moves forward from the active control, wrapping past the last
        ' control and skipping controls outside the tab order.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    Private Function IsValidInputData() As Boolean

        ' Marks from an earlier run are cleared first so only the control that fails this time
        ' stays marked.
        uclFromOutputMonth.ClearError()
        uclToOutputMonth.ClearError()

        '開始月：必須入力チェック
        If uclFromOutputMonth.Value Is Nothing Then
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return True
        End If

        '終了月：必須入力チェック
        If uclToOutputMonth.Value Is Nothing Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        End If


        ' Compares the GetTsukisu values of the two fields; for example a start of 7 and an end of
        ' 4 fails with ErrJiOver, while equal values pass.
        If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' 印刷指示データより印刷指示データに設定する
    ''' </summary>
    ''' <returns>印刷指示データクラス</returns>
    Private Function GetInsatsuShijiData() As ZaiKsSankiHikakuSonnekiOutputInputData
        Dim inputData As New ZaiKsSankiHikakuSonnekiOutputInputData

        '開始・終了月
        inputData.TsukisuFrom = uclFromOutputMonth.GetTsukisu()
        inputData.TsukisuTo = uclToOutputMonth.GetTsukisu()

        '決算仕訳
        If optKessanShiwake0.Checked Then
            inputData.KessanShiwakeKbn = Fukumu
        ElseIf optKessanShiwake1.Checked Then
            inputData.KessanShiwakeKbn = Fukumanai
        End If

        '金額単位
        If optOutputTanni0.Checked Then
            inputData.KingakuTanni = Yen
        ElseIf optOutputTanni1.Checked Then
            inputData.KingakuTanni = SenYen
        End If

        '発生
        If optOutputKingaku0.Checked Then
            inputData.HasseiKbn = Hassei
        ElseIf optOutputKingaku1.Checked Then
            inputData.HasseiKbn = Ruikei
        End If

        Return inputData

    End Function
#End Region

#Region "印刷処理関連"

#End Region


End Class
