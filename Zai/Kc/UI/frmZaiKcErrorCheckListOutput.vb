' A print-instruction form for the error check list. On F9, SetInputData turns the option buttons
' and the form's DataHolder into an input object, and the gateway builds report data from it with
' the user context. That result is queued under the key "ZaiKcErrorCheckListOutputEdit" and the
' report is started. The DataHolder must be set before printing, with a KiKbn of 0 or 1 and
' non-null error list data. F12 closes this form, and Shift+F12 validates and then closes all
' forms.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine

<Global.Jalnorex.Ixvorio.Framework.Library.[Attribute].ClassVersionAttribute("1.0.2")> _
Public Class frmZaiKcErrorCheckListOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "■定数定義"
    'チェック期間出力区分
    Private Const CheckKikanOutput As Integer = 0
    Private Const NoCheckKikanOutput As Integer = 1
    'ユーザ名出力区分
    Private Const UserOutput As Integer = 0
    Private Const NoUserOutput As Integer = 1
    '実施日時出力区分
    Private Const JissiNichijiOutput As Integer = 0
    Private Const NoJissiNichijiOutput As Integer = 1
    '期区分
    Private Const YokukiKbn As Integer = 0
    Private Const TokiKbn As Integer = 1
    'メッセージ
    Private Const ConMessage As String = "Zai_Con_OutputNoData"
#End Region


#Region " コンストラクタ"
    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub
#End Region

#Region "■イベントプロシージャ"

    ''' <summary>
    ''' 印刷時処理前イベント
    ''' </summary>
    Private Sub frmZaiKcErrorCheckListOutput_F9KeyDown() Handles Me.F9KeyDown
        ' Any exception from SetInputData, the gateway or the report start lands in the catch
        ' below, so the report is not started and one error message is shown.
        Try
            Dim reportResultObj As New ZaiKcErrorCheckListOutputResultData
            Dim gw As New ZaiKcErrorCheckListOutputCreateLogicGW

            Dim inputData As ZaiKcErrorCheckListOutputInputData = SetInputData()
            ' The gateway's result replaces the empty object created above, so only the returned
            ' data reaches the report.
            reportResultObj = gw.CreateReportData(Me.UserContext, inputData)

            Dim printShijiDataInfo As New PrintShijiDataInfo
            ' The key names the report edit step that receives this result object.
            printShijiDataInfo.Add("ZaiKcErrorCheckListOutputEdit", Nothing, reportResultObj)

            '帳票起動
            Me.ReportStartCallingAuto(printShijiDataInfo)
            ' The local reference is cleared once the report has been started.
            reportResultObj = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面終了処理
    ''' </summary>
    Private Sub frmZaiKcErrorCheckListOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' システム全終了キー押下時処理
    ''' </summary>
    Private Sub frmZaiKcErrorCheckListOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            'チェック
            If Me.Validate = False Then
                ' When validation fails, no forms are closed.
                Return
            End If

            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "■個別処理"

    ''' <summary>
    ''' 帳票向けデータ設定
    ''' </summary>
    Private Function SetInputData() As ZaiKcErrorCheckListOutputInputData

        Dim inputData As New ZaiKcErrorCheckListOutputInputData

        'データホルダー
        If Me.DataHolder Is Nothing Then
            ' Without a holder, the period and error list values below cannot be read.
            Throw New Pap05ArgumentException("データホルダに値が設定されていません")
        End If
        Dim holder As ZaiKcErrorCheckListOutputHolder = DirectCast(Me.DataHolder, ZaiKcErrorCheckListOutputHolder)

        'チェック期間出力区分
        If optCheckKikan0.Checked = True Then
            ' Each option pair maps to 0 (output) or 1 (no output), following the constants above.
            inputData.CheckKikanOutputKbn = CheckKikanOutput
        ElseIf optCheckKikan1.Checked = True Then
            inputData.CheckKikanOutputKbn = NoCheckKikanOutput
        Else
            ' If neither button of a pair is checked, this throws; F9 catches it and shows it as a
            ' print error.
            Throw New Pap05ArgumentException("チェック期間が選択されていません")
        End If

        'ユーザ名出力区分
        If optJisshiUserName0.Checked = True Then
            inputData.UserOutputKbn = UserOutput
        ElseIf optJisshiUserName1.Checked = True Then
            inputData.UserOutputKbn = NoUserOutput
        Else
            Throw New Pap05ArgumentException("実施ユーザ名が選択されていません")
        End If

        '実施日時出力区分
        If optJisshiDay0.Checked = True Then
            inputData.JissiNichijiOutputKbn = JissiNichijiOutput
        ElseIf optJisshiDay1.Checked = True Then
            inputData.JissiNichijiOutputKbn = NoJissiNichijiOutput
        Else
            Throw New Pap05ArgumentException("実施日時が選択されていません")
        End If

        '期区分
        If holder.KiKbn = TokiKbn Or holder.KiKbn = YokukiKbn Then
            inputData.KiKbn = holder.KiKbn
        Else
            Throw New Pap05ArgumentException("データホルダの期区分に異常データが設定されています")
        End If

        '期間開始月
        inputData.FromMonth = holder.FromMonth
        '期間開始日
        inputData.FromDay = holder.FromDay
        '期間終了月
        inputData.ToMonth = holder.ToMonth
        '期間終了日
        inputData.ToDay = holder.ToDay

        'エラー一覧
        If holder.ErrorListData IsNot Nothing Then
            ' The holder's error list is passed on as the detail data for the report.
            inputData.ShiwakeErrorListMeisaiDs = holder.ErrorListData
        Else
            Throw New Pap05ArgumentException("データホルダのエラー一覧が設定されていません")
        End If

        Return inputData
    End Function

#End Region

End Class
