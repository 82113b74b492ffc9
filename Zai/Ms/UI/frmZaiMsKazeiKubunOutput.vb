' Builds a printable list from consumption-tax category data and lets the user close either this
' screen or, through a shared controller, all forms. Pressing F9 asks a gateway for report data
' under the current user context, then either shows a no-data message or hands the data to the
' report start under an edit key. The Load handler reads the all-close flag once, so a caller must
' set it before the form loads. Each key handler catches its own exceptions and shows them in an
' error dialog rather than letting them escape.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' -----------------------------------------------------------------------------
''' Project	 : Zai.Ms.UI
''' Module	 : frmZaiMsKazeiKubunOutput
'''
''' -----------------------------------------------------------------------------
''' <summary>
'''  消費税課税区分ガイド表示位置一覧表出力
''' </summary>
''' <remarks>
''' </remarks>
''' <history>
''' </history>
''' -----------------------------------------------------------------------------
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")>
Partial Public Class frmZaiMsKazeiKubunOutput
    ''' <summary>
    ''' Defaults to False, so unless a caller sets it, Load blanks and disables the SF12 key.
    ''' </summary>
    Private m_IsEnabledAllClose As Boolean

#Region "プロパティ"

    ''' <summary>
    ''' Read only in the Load handler, so changing it after the form has loaded does not change the
    ''' SF12 key's state.
    ''' </summary>
    Public Property IsEnabledAllClose() As Boolean
        Get
            Return m_IsEnabledAllClose
        End Get
        Set(ByVal Value As Boolean)
            m_IsEnabledAllClose = Value
        End Set
    End Property

#End Region

#Region "コンストラクタ"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''  コンストラクタ
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
#End Region

#Region "Loadイベント"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 	Loadイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsHojoKamokuOutput(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                            Handles MyBase.Load
        ' A failure here is reported in a dialog and swallowed, so the form still finishes
        ' loading.
        Try
            '****** 全終了の制御かどうか判定する
            If IsEnabledAllClose = False Then
                '****** 全終了ボタンを制御可能にする（制御しない）
                Me.uclFunction.SF12KeyText = String.Empty
                ' Clearing the caption and disabling the key are done together, so the key neither
                ' shows a label nor accepts input.
                Me.uclFunction.SF12Enabled = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("補助科目一覧表出力画面のLoad処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "F9キー"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 	F9キープレス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsKazeiKubunOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            Dim CreateReportData As New ZaiMsKazeiKubunOutputResultData
            ' The gateway returns a result whose OutputDataFlg says whether there is anything to
            ' print; when it is False, no print request is built.
            Dim reportGw As New ZaiMsKazeiKubunOutputCreateLogicGW
            ' Holds the print requests; at most one entry is added, keyed by the edit name, with
            ' the fetched data as its payload and Nothing as the second argument.
            Dim PrintData As New PrintShijiDataInfo

            '****** データを取得する
            CreateReportData = reportGw.CreatereportData(Me.UserContext)

            '****** 出力対象データが存在しないかどうか判定
            If CreateReportData.OutputDataFlg = False Then

                '****** 該当データがありません
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
            Else
                '****** レポートデータを作成する
                PrintData.Add("ZaiMsKazeiKubunOutputEdit", Nothing, CreateReportData)

                '****** 作成するレポートを追加する
                ReportStartCallingAuto(PrintData)
            End If

            ' Releases the form's reference once the data has been handed to the print request or
            ' found empty.
            CreateReportData = Nothing

        Catch ex As Exception
            ' Gateway and report-start failures both land here, so the user sees one generic F9
            ' error message.
            UIUtil.ShowErrorMessage("F9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "F12キー"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 	F12キープレス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsKazeiKubunOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes only this form, whereas the SF12 handler goes through the shared form
            ' controller.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "SF12キー"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 	SF12キープレス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsKazeiKubunOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Reaches the controller through its shared instance rather than through this form.
            FormController.Instance.AllClose()
        Catch ex As Exception
            ' A failure here is only shown to the user; this form stays open.
            UIUtil.ShowErrorMessage("SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
