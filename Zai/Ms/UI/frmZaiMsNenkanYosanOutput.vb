' Lets the user pick a budget period and an amount unit for the budget list report, fetches the
' report data through a service gateway and hands it to the print framework. The caller sets
' OutputKbn before the form loads, and Load turns it into the checked period option. F9 reads the
' options back into the period and unit codes passed to the gateway. F12 closes this form and SF12
' closes all forms through FormController.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
''' <summary>
''' 予算一覧表を照会するフォームクラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersionAttribute("1.0.1")> _
     Public Class frmZaiMsNenkanYosanOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"
    '--期定数
    Const Touki As Integer = 1
    '--期定数
    Const Yokuki As Integer = 0
#End Region
#Region "プライベート変数"
    ''' <summary>
    ''' Period code set by the caller and read only in Load: 0 selects the next-period option, and
    ''' any other value selects the current-period option.
    ''' </summary>
    Private m_OutputKbn As Integer
#End Region

    Public Property OutputKbn() As Integer
        Get
            Return m_OutputKbn
        End Get
        Set(ByVal value As Integer)
            m_OutputKbn = value
        End Set
    End Property

#Region "公開メソッド"
    'フォームのロードイベント
    Private Sub frmZaiMsNenkanYosanOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Example: OutputKbn 0 checks optOutputKbn1, so F9 later sends Yokuki (0), while
            ' OutputKbn 1 checks optOutputKbn0, so F9 sends Touki (1).
            If Me.OutputKbn.Equals(0) Then
                Me.optOutputKbn1.Checked = True
                '翌期
            Else
                Me.optOutputKbn0.Checked = True
                '当期
            End If
            ' The first amount-unit option is the default, which F9 turns into unit code 0.
            Me.optKingakuTanni0.Checked = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("予算一覧表出力画面の表示に失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    Private Sub frmZaiMsNenkanYosanOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            Me.ShowProgress()
            Dim kin As Integer
            Dim outputkbn As Integer
            If Me.optOutputKbn0.Checked Then
                outputkbn = Touki
            Else
                outputkbn = Yokuki
            End If
            If Me.optKingakuTanni0.Checked Then
                kin = 0
            Else
                kin = 1
            End If
            'Logic層呼び出し
            Dim outResultDatas As ZaiMsYosanOutputResultData
            outResultDatas = New ServiceGateway.ZaiMsYosanOutputCreateLogicGW().CreateReportData(UserContext, outputkbn, kin)

            ' The progress display is closed before any message or report is shown, and Finally
            ' closes it again if the gateway throws.
            Me.CloseProgress()

            '取得データのありなし判定
            If outResultDatas.OutputDataFlg = False Then
                '取得したデータが0件の場合
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", _
                                   "", "", _
                                   "", "", _
                                   "", "")
            Else
                '取得したデータが１件以上の場合
                '帳票処理の起動
                Dim printShijiDataInfo As New Framework.Report.Engine.PrintShijiDataInfo
                ' The result is registered under the edit key ZaiMsYosanOutputEdit with Nothing as
                ' the second argument, then passed to the report start.
                printShijiDataInfo.Add("ZaiMsYosanOutputEdit", Nothing, outResultDatas)
                Me.ReportStartCallingAuto(printShijiDataInfo)
            End If
            outResultDatas = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("予算一覧表出力画面：F9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'プログレスバーを閉じる
            Me.CloseProgress()
        End Try
    End Sub


    Private Sub frmZaiMsNenkanYosanOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("予算一覧表出力画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmZaiMsNenkanYosanOutputt_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("予算一覧表出力画面：SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
