' A print-instruction form that builds and launches a settings listing report. F9 turns the radio
' option into an output type code and passes it, with ChohyoNumber and the user context, to a
' gateway that returns report data. It then either shows a no-data message or registers the data
' and starts the report. F12 closes this form and Shift+F12 closes every form held by
' FormController. Each key handler catches its own exceptions and shows them in an error dialog,
' so a failure never leaves the handler.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Statics
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.Util
Imports Jalnorex.Ixvorio.Framework.Data.Util

Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

<ClassVersionAttribute("1.0.0")> _
Public Class frmZaiSpChohyobetsuSetteiOutput
    Inherits Fw.Report.frmZaiFwPrintShijiBase

#Region "メンバ変数"
    ''' <summary>
    ''' Backs the ChohyoNumber property. Nothing in this class assigns it, so it stays 0 unless a
    ''' caller sets the property before F9 is pressed.
    ''' </summary>
    Private m_ChohyoNumber As Integer
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' ChohyoNumberプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ChohyoNumber() As Integer
        Get
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_ChohyoNumber = Value
        End Set
    End Property
#End Region

#Region "フォーム初期化処理"
    ''' <summary>
    ''' 　コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        '本体
        MyBase.New()

        InitializeComponent()

    End Sub
#End Region

#Region "F9キー押下時処理"
    ''' <summary>
    ''' F9KeyDown処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpChohyobetsuSetteiOutput_F9KeyDown() Handles Me.F9KeyDown

        '印刷指示の帳票を作成を行う.
        '*****************************************
        'データセット
        '*****************************************
        Dim dtResult As New ZaiSpChohyobetsuSetteiOutputResultData
        Dim dtGateWay As New ZaiSpChohyobetsuSetteiOutputCreateLogicGW
        Dim objPrintShijiDataInfo As New PrintShijiDataInfo
        Try

            ' Output type code for the gateway: "0" when optMishiyoKamokuOutput0 is checked, and
            ' "1" in every other state of the option group.
            Dim strOutputType As String
            If Me.optMishiyoKamokuOutput0.Checked = True Then
                strOutputType = "0"
            Else
                strOutputType = "1"
            End If

            '印刷データの抽出
            dtResult = dtGateWay.CreateReportData(Me.UserContext, Me.ChohyoNumber, strOutputType)

            ' A False flag means the extraction found nothing to print, so only the no-data
            ' message key is shown. Otherwise the result is registered under the edit name with no
            ' second argument and handed to ReportStartCallingAuto.
            If dtResult.OutputDataFlag = False Then
                UIUtil.ShowMessage(Me.UserContext, _
                    "Zai_Err_OutputNoData")
            Else
                '印刷データの追加
                objPrintShijiDataInfo.Add("ZaiSpChohyobetsuSetteiOutputEdit", Nothing, dtResult)

                '帳票の起動
                Me.ReportStartCallingAuto(objPrintShijiDataInfo)
            End If

            dtResult = Nothing

            ' Leaving here still runs the Finally block, so references are released on the success
            ' path too.
            Exit Sub


        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定一覧表出力画面：F9KeyDown処理でエラーが発生しました。" _
                                       , ex _
                                       , MessageBoxButtons.OK _
                                       , MessageBoxIcon.Error _
                                       , False)
        Finally

            ' Runs after success, the no-data case or an exception, and clears all three objects
            ' created at the top of the handler.
            dtGateWay = Nothing
            dtResult = Nothing
            objPrintShijiDataInfo = Nothing

        End Try


    End Sub
#End Region

#Region "F12キー押下時処理"
    ''' <summary>
    '''F12KeyDown処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpChohyobetsuSetteiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes only this form, unlike Shift+F12.
            Me.CloseMe()

        Catch ex As Exception
            'キャッチした例外をユーザーに通知する
            UIUtil.ShowErrorMessage("帳表別設定一覧表出力画面：F12KeyDown処理でエラーが発生しました。" _
                                       , ex _
                                       , MessageBoxButtons.OK _
                                       , MessageBoxIcon.Error _
                                       , False)
        End Try

    End Sub
#End Region

#Region "Shift＋F12キー押下時処理"
    ''' <summary>
    ''' Shift＋F12KeyDown処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpChohyobetsuSetteiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        ' Closes all forms through the FormController singleton, not just this one.
        Try
            '全てのフォームを閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            'キャッチした例外をユーザーに通知する
            UIUtil.ShowErrorMessage("帳表別設定一覧表出力画面：SF12KeyDown処理でエラーが発生しました。" _
                                       , ex _
                                       , MessageBoxButtons.OK _
                                       , MessageBoxIcon.Error _
                                       , False)
        End Try

    End Sub
#End Region


End Class
