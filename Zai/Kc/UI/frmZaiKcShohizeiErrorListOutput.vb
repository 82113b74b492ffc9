' Builds and prints an error list report from the form's radio-button choices and its data holder.
' On F9, the choices and the holder's period and error-list data are gathered into an input
' object. That object goes to the gateway with the user context, and the returned result data is
' queued under the report definition ID and printed. F12 closes this screen only, while Shift+F12
' validates first and then closes every form through the controller. Before F9 is pressed, the
' data holder must be a ZaiKcShohizeiErrorCheckKikanSetteiHolder with its error list filled.
#Region " Imports "
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway
#End Region

<ClassVersion("1.0.2")> _
Partial Public Class frmZaiKcShohizeiErrorListOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region " 定数・変数定義 "

    ''' <summary>
    ''' Each pair holds the values written for the radio buttons suffixed 0 and 1 of one group, so
    ''' checking optJisshiUserName1 yields 1.
    ''' </summary>
    Private Const JisshiUserNameZero As Integer = 0
    Private Const JisshiUserNameOne As Integer = 1
    Private Const CheckKikanZero As Integer = 0
    Private Const CheckKikanOne As Integer = 1
    Private Const JisshiDayZero As Integer = 0
    Private Const JisshiDayOne As Integer = 1

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

#End Region

#Region " イベントフック "

    ''' <summary>
    ''' F9KeyDownイベントハンドラ
    ''' </summary>
    ''' <remarks>F9:印刷処理を行う</remarks>
    Private Sub frmZaiKcShohizeiErrorListOutput_F9KeyDown() _
        Handles Me.F9KeyDown
        Try
            ' All steps share one Try, so a failure in building the input, creating the data or
            ' printing shows a single print-error message and stops the rest.
            Dim GW As ZaiKcShohizeiErrorListOutputCreateLogicGW
            GW = New ZaiKcShohizeiErrorListOutputCreateLogicGW
            Dim ReportData As ZaiKcShohizeiErrorListOutputResultData
            ReportData = New ZaiKcShohizeiErrorListOutputResultData
            '帳票定義である引数DataSet,Objectから構成される印刷データを定義
            Dim printDataInfo As PrintShijiDataInfo
            printDataInfo = New PrintShijiDataInfo()
            Dim InParam As ZaiKcShohizeiErrorListOutputInputData
            InParam = SetZaiKcShohizeiErrorListOutputInputData()
            ReportData = GW.CreateReportData(Me.UserContext, InParam)
            '帳票定義のＩＤを印刷データを構成するリストに追加
            printDataInfo.Add("ZaiKcShohizeiErrorListOutputEdit", Nothing, ReportData)
            '印刷処理の実行
            Me.ReportStartCallingAuto(printDataInfo)

            printDataInfo = Nothing
        Catch ex As Exception
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12KeyDownイベントハンドラ
    ''' </summary>
    ''' <remarks>現在起動している画面を閉じる</remarks>
    Private Sub frmZaiKcShohizeiErrorListOutput_F12KeyDown() _
        Handles Me.F12KeyDown

        Try
            ''画面を閉じる
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12KeyDownイベントハンドラ
    ''' </summary>
    ''' <remarks>システム全終了</remarks>
    Private Sub frmZaiKcShohizeiErrorListOutput_SF12KeyDown() _
        Handles Me.SF12KeyDown
        Try
            ' If validation of the current control fails, the handler returns without closing any
            ' form.
            If Me.Validate() = False Then
                Exit Sub
            End If
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " F9押下処理 "

    ''' <summary>
    ''' 印刷データリクエストクラスへ入力対象データを設定する。
    ''' </summary>
    ''' <returns>印刷データリクエストクラス</returns>
    ''' <remarks></remarks>
    Private Function SetZaiKcShohizeiErrorListOutputInputData() As ZaiKcShohizeiErrorListOutputInputData
        ' Every exception below, including those thrown for missing data, is caught here and shown
        ' as a message, and the function then returns Nothing because its result was never
        ' assigned.
        Try

            Dim logicData As ZaiKcShohizeiErrorListOutputInputData
            logicData = New ZaiKcShohizeiErrorListOutputInputData

            'ホルダデータ取得
            If Me.DataHolder Is Nothing Then
                Throw New Framework.Library.Pap05ArgumentException("データホルダに値が設定されていません")
            End If
            Dim holder As ZaiKcShohizeiErrorCheckKikanSetteiHolder
            ' DirectCast throws if the holder is another type, which ends in the same message.
            holder = DirectCast(Me.DataHolder, ZaiKcShohizeiErrorCheckKikanSetteiHolder)


            '実施ユーザー名出力区分
            If Me.optJisshiUserName0.Checked = True Then
                logicData.UserOutputKbn = JisshiUserNameZero
            ElseIf Me.optJisshiUserName1.Checked = True Then
                logicData.UserOutputKbn = JisshiUserNameOne
            Else
                Throw New Framework.Library.Pap05ArgumentException("実施ユーザー名出力区分にエラーデータがあります。")
            End If

            'チェック期間出力区分
            If Me.optCheckKikan0.Checked = True Then
                logicData.CheckKikanOutputKbn = CheckKikanZero
            ElseIf Me.optCheckKikan1.Checked = True Then
                logicData.CheckKikanOutputKbn = CheckKikanOne
            Else
                Throw New Framework.Library.Pap05ArgumentException("チェック期間出力区分にエラーデータがあります。")
            End If

            '実施日時出力区分
            If Me.optJisshiDay0.Checked = True Then
                logicData.JissiNichijiOutputKbn = JisshiDayZero
            ElseIf Me.optJisshiDay1.Checked = True Then
                logicData.JissiNichijiOutputKbn = JisshiDayOne
            Else
                Throw New Framework.Library.Pap05ArgumentException("実施日時出力区分にエラーデータがあります。")
            End If

            ' The period kbn and month range are copied unchanged from the holder.
            logicData.KiKbn = holder.Kikbn
            logicData.FromMonth = holder.FromMonth
            logicData.ToMonth = holder.ToMonth


            ' A missing error list stops the build rather than letting an empty report be printed.
            If holder.ErrorListData IsNot Nothing Then
                logicData.ShohizeiErrorListOutputMeisaiDs = holder.ErrorListData
            Else
                Throw New Framework.Library.Pap05ArgumentException("データホルダのエラー一覧が設定されていません")
            End If

            SetZaiKcShohizeiErrorListOutputInputData = logicData

        Catch ex As Exception
            'エラーメッセージ出力
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex)
        End Try
    End Function

#End Region

End Class
