' Collects report options for a print-instruction form and sends them to a report-creation
' gateway. On load, the form reads the parent screen's GeneralDataHolder and keeps it for later
' calls. F9 chooses an output style from the option buttons and builds report data from the stored
' parameters. If there is data, it wraps the result in PrintShijiDataInfo and starts printing. F12
' closes only this form, while Shift+F12 asks the shared FormController to close all forms.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.7.0")> _
Public Class frmZaiMsKanjoKamokuGenponOutput
    Inherits frmZaiFwPrintShijiBase

    ''' <summary>
    ''' Set only in MyLoad, and read by F9 for the gateway arguments, so F9 relies on a load that
    ''' succeeded.
    ''' </summary>
    Private m_openParameter As GeneralDataHolder

    ''' <summary>
    ''' 親画面からの連携データ
    ''' GeneralData（変数）
    ''' 0 - 処理年月(YYYYMM)
    ''' 1 - サーバー日付
    ''' 2 - 事務所コード
    ''' 3 - 自動返戻モデル法人区分
    ''' 4 - 事務所名
    ''' </summary>
    ''' <remarks></remarks>
    Private Property OpenParameter() As GeneralDataHolder
        Get
            Return m_openParameter
        End Get
        Set(ByVal value As GeneralDataHolder)
            m_openParameter = value
        End Set
    End Property


    ''' <summary>
    ''' 画面ロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' If DataHolder is not a GeneralDataHolder, DirectCast throws, and the catch below shows
        ' an error and closes the form.
        Try
            ' 親画面から渡されたパラメータを取得します。
            OpenParameter = DirectCast(DataHolder, GeneralDataHolder)
            ' Index 1 and index 4 are joined with one space, so values 123 and ABC show as "123
            ' ABC".
            uclHeader.GyomuName = String.Format("{0} {1}", OpenParameter.GeneralData(1), OpenParameter.GeneralData(4))

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面起動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try
    End Sub
    ''' <summary>
    ''' F9:出力開始
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown

        Try
            ' Style is 1 whenever optOutputStyle0 is not checked. The gateway also receives index
            ' 1 as Int32, index 4 as String and index 0 as Int32.
            Dim OutputStyle As Integer
            If optOutputStyle0.Checked = True Then
                OutputStyle = 0
            Else
                OutputStyle = 1
            End If
            '印刷用データの取得
            '名称更新	2012.10.30
            Dim Data As ZaiMsKanjoKamokuGenponOutputResultData = New ZaiMsKanjoKamokuGenponOutputCreateLogicGW() _
                                                .CreatereportData(UserContext, _
                                                                 OutputStyle, _
                                                                 Convert.ToInt32(OpenParameter.GeneralData(1)), _
                                                                 Convert.ToString(OpenParameter.GeneralData(4)), _
                                                                 Convert.ToInt32(OpenParameter.GeneralData(0)))

            ' When the result has no data, Exit Try skips building PrintInfo, so nothing is
            ' printed.
            If Data.OutputDataFlg = False Then
                Call UIUtil.ShowMessage(UserContext, _
                                        "Zai_Err_OutputNoData", _
                                        "", "", "", "", "", "")
                Exit Try
            End If

            Dim PrintInfo As New PrintShijiDataInfo

            ' The key string names the report edit that receives Data.
            PrintInfo.Add("ZaiMsKanjoKamokuGenponOutputEdit", Nothing, Data)

            ' 帳票出力を行います。
            Call Me.ReportStartCallingAuto(PrintInfo)

        Catch ex As Exception
            ' Unlike a load failure, this error leaves the form open so the user can try again.
            Call UIUtil.ShowErrorMessage("F9:出力開始時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.Close()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' 一括終了処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            Dim controller As FormController = FormController.Instance
            ' Closes every form the shared controller manages, not just this one.
            controller.AllClose()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("SF12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
End Class
