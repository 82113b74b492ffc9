''' <summary>
''' A print-instruction form: on load it reads the opening data holder, requires a positive report
''' number and shows a header built from items 1 and 4 of the general data. On F9 it chooses output
''' type "0" or "1" from an option button and asks a service gateway for report data using the
''' report number and items 1, 4 and 0. It then shows a no-data message or passes the result to the
''' base class's print start. F12 closes this form and Shift+F12 closes all forms through the form
''' controller.
''' </summary>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.7.0")> _
Public Class frmZaiSpChohyobetsuSetteiGenponOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"

#End Region

#Region "コンストラクタ"

    Public Sub New()

        InitializeComponent()

    End Sub
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 帳票登録番号を取得または設定します。(必須)
    ''' </summary>
    ''' <value>帳票登録番号（1〜）</value>
    ''' <returns>設定された帳票登録番号</returns>
    Public Property ChohyoNumber() As Integer
        Get
            Return m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            ' Zero and negatives are rejected, so ChohyoNumber can stay below 1 only if it is
            ' never set.
            If value <= 0 Then
                Throw New ArgumentException("プロパティ値が不正です。")
            End If
            m_ChohyoNumber = value
        End Set
    End Property

#End Region

#Region "メンバー変数"

    Private m_openParameter As Framework.UI.GeneralDataHolder
    ''' <summary>
    ''' -1 marks "not set"; MyLoad checks for a negative value to catch a caller that skipped the
    ''' required property.
    ''' </summary>
    Private m_ChohyoNumber As Integer = -1

#End Region

#Region "プライベートプロパティ"

    Private Property OpenParameter() As Framework.UI.GeneralDataHolder
        Get
            Return m_openParameter
        End Get
        Set(ByVal value As Framework.UI.GeneralDataHolder)
            m_openParameter = value
        End Set
    End Property

#End Region

#Region "イベントプロシージャー"

    ''' <summary>
    ''' ロード時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' F9 later reads items 0, 1 and 4 from this holder, so load must have run first.
            OpenParameter = DataHolder
            ' Any failure here, including a missing general data item, goes to the catch, which
            ' shows the error and closes the form.
            If (ChohyoNumber < 0) Then
                Throw New ApplicationException("必須プロパティ ChohyoNumber が未指定です。")
            End If
            uclHeader.GyomuName = String.Format("{0} {1}", OpenParameter.GeneralData(1), OpenParameter.GeneralData(4))
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面起動時に例外が発生しました。", ex)
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' F9実行時の処理を行います。
    ''' </summary>
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Try
            Dim strOutputSyubetsu As String
            ' Option 0 checked gives "0"; any other state, including none checked, gives "1".
            If optMishiyoKamokuOutput0.Checked Then
                strOutputSyubetsu = "0"
            Else
                strOutputSyubetsu = "1"
            End If

            Dim logic As New ServiceGateway.ZaiSpChohyobetsuSetteiGenponOutputCreateLogicGW
            Dim resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiGenponOutputResultData
            ' Items 0 and 1 must convert to Int32; a conversion failure lands in the catch below
            ' and no report starts.
            resultData = logic.CreateReportData(Me.UserContext, ChohyoNumber, strOutputSyubetsu, Convert.ToInt32(OpenParameter.GeneralData(1)), Convert.ToString(OpenParameter.GeneralData(4)), Convert.ToInt32(OpenParameter.GeneralData(0)))

            ' When OutputDataFlg is false, the user sees the no-data message and printing is
            ' skipped.
            If Not resultData.OutputDataFlg Then
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
                Exit Sub
            End If

            '出力開始
            Dim printInfo As New Framework.Report.Engine.PrintShijiDataInfo
            ' The first argument names the report edit, and the second is passed as Nothing.
            printInfo.Add("ZaiSpChohyobetsuSetteiGenponOutputEdit", Nothing, resultData)

            Me.ReportStartCallingAuto(printInfo)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F9:出力開始時に例外が発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' F12実行時の処理を行います。
    ''' </summary>
    Private Sub MyF12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' SF12実行時の処理を行います。
    ''' </summary>
    Private Sub MySF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF12:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

End Class
