' Shows a print-instruction screen for accounting data export instructions. On load it copies the
' instruction data and its detail data from the screen's data holder into one output data object.
' F9 passes that object to a gateway to build report data and then starts the report, while F12
' closes the screen. F9 depends on the object built in Load.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

<Framework.Library.Attribute.ClassVersionAttribute("1.2.1")> Public Class frmZaiSpKaikeiDataOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "プロパティ"

    Private m_KaikeiDataOutputData As ZaiSpKaikeiDataOutputData

    ''' <summary>会計データ抽出指示一覧データプロパティ</summary>
    Private Property KaikeiDataOutputData As ZaiSpKaikeiDataOutputData
        Get
            Return m_KaikeiDataOutputData
        End Get
        Set(value As ZaiSpKaikeiDataOutputData)
            m_KaikeiDataOutputData = value
        End Set
    End Property

#End Region

    'フォームの初期処理
    Private Sub frmZaiSpKaikeiDataOutput_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' CType throws if DataHolder is not this holder type, and the catch then shows an
            ' error and closes the screen.
            Dim kaikeiDataOutputHolder As ZaiSpKaikeiDataOutputHolder = CType(DataHolder, ZaiSpKaikeiDataOutputHolder)

            ' A fresh object is built on each load, and F9 reads it later, so a failed load leaves
            ' it unset.
            KaikeiDataOutputData = New ZaiSpKaikeiDataOutputData()
            KaikeiDataOutputData.KaikeiDataExportShijiOutput = kaikeiDataOutputHolder.KaikeiDataExportShiji
            KaikeiDataOutputData.KaikeiDataExportShijiShosaiOutput = kaikeiDataOutputHolder.KaikeiDataExportShijiShosai

        Catch ex As Exception
            UIUtil.ShowErrorMessage("会計データ抽出指示一覧表出力画面：Load処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try
    End Sub

#Region "F9キーイベント"

    ''' <summary>F9キーDownイベント</summary>
    Private Sub frmZaiSpKaikeiDataOutput_F9KeyDown() Handles uclFunction.F9KeyDown
        Try
            Dim gwKaikeiDataOutputCreateLogic As New ZaiSpKaikeiDataOutputCreateLogicGW
            Dim dataWork As ZaiSpKaikeiDataOutputResultData = gwKaikeiDataOutputCreateLogic.CreateReportData(UserContext, KaikeiDataOutputData)

            ' When the gateway finds no data to output, a message is shown and no report is
            ' started.
            If dataWork.OutputDataFlg = False Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Exit Sub
            End If

            Dim printInfo As New Framework.Report.Engine.PrintShijiDataInfo()
            ' The result data goes in under this key with Nothing as the second argument, then the
            ' base class starts the report.
            printInfo.Add("ZaiSpKaikeiDataOutputEdit", Nothing, dataWork)
            MyBase.ReportStartCallingAuto(printInfo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("会計データ抽出指示一覧表出力画面：F9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "F12キーイベント"

    ''' <summary>
    '''  F12キーDownイベント 
    '''</summary>
    Private Sub frmZaiSpKaikeiDataOutput_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("会計データ抽出指示一覧表出力画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
