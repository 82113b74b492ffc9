' Print-instruction form for the account-subject list report. The F9 handler reads which
' output-style option is checked, asks the gateway for report data and hands it to the base
' class's automatic report start. It shows a message instead when there is nothing to print. F12
' closes this form. The shifted F12 key closes every form, but only when IsEnabledAllClose is set
' to True before Load; otherwise Load blanks and disables that key.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Library.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Common

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
''' <summary>
''' 科目一覧表出力処理
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.0")> _
Public Class frmZaiMsKanjoKamokuOutput
    Inherits frmZaiFwPrintShijiBase

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        'この呼び出しはデザイナーで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Backing field for IsEnabledAllClose. It defaults to False, which hides the close-all key.
    ''' </summary>
    Private isEnbAllClose As Boolean = False
    ''' <summary>
    ''' 全画面終了ボタンの制御を取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property IsEnabledAllClose() As Boolean
        Get
            Return Me.isEnbAllClose
        End Get
        Set(ByVal value As Boolean)
            Me.isEnbAllClose = value
        End Set
    End Property
#End Region

#Region "コントロールイベント"
    ''' <summary>
    ''' Loadイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKanjoKamokuOutput_Load(ByVal sender As Object, ByVal e As EventArgs) _
            Handles MyBase.Load
        Try
            ' The flag is read only here, so setting IsEnabledAllClose after Load has run does not
            ' change the key.
            If Me.IsEnabledAllClose = False Then
                Me.uclFunction.SF12KeyText = String.Empty
                Me.uclFunction.SF12Enabled = False
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("勘定科目一覧表出力画面のLoad処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' F9キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_uclFunction_F9KeyDown() _
            Handles MyBase.F9KeyDown

        Dim resultData As New ZaiMsKanjoKamokuOutputResultData
        Dim outputLogic As ZaiMsKanjoKamokuOutputCreateLogicGW
        Dim printData As PrintShijiDataInfo
        Dim outputStyle As Integer

        '帳票作成前処理...
        outputLogic = New ZaiMsKanjoKamokuOutputCreateLogicGW
        printData = New PrintShijiDataInfo
        Try

            ' Any state other than optOutputStyle0 being checked selects style 1.
            If optOutputStyle0.Checked = True Then
                outputStyle = 0
            Else
                outputStyle = 1
            End If
            '帳票用データセット作成処理呼び出し
            resultData = outputLogic.CreatereportData(MyBase.UserContext, _
                                                      outputStyle)

            ' When the gateway reports no output data, a message is shown and the method returns
            ' before anything is printed.
            If resultData.OutputDataFlg = False Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Exit Sub
            End If

            ' The result data is registered under the "ZaiMsKanjoKamokuOutputEdit" key with
            ' Nothing as its second argument. Printing is then started through the base class.
            printData.Add("ZaiMsKanjoKamokuOutputEdit", Nothing, resultData)

            MyBase.ReportStartCallingAuto(printData)

        Catch ex As Exception

            UIUtil.ShowErrorMessage("F9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' The Finally block releases the references on every path, including the early Exit
            ' Sub and the error path.
            resultData = Nothing
            outputLogic = Nothing
            printData = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F12KeyDown() _
        Handles MyBase.F12KeyDown
        Try
            MyBase.CloseMe()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub uclFunction_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' This goes through the shared FormController instance, so it affects every open form
            ' and not just this one.
            FormController.Instance.AllClose()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
End Class
