' Collects an end month for the aggregation period, a choice between two journal types and a
' creation date, checks them, asks a service gateway to build the report data, and passes that
' data to the report engine. Load fills the month from the shared basic info and caches month rows
' in tsukisuData. IsValidForm checks the chosen month against that cache, and FormClosed disposes
' it. Entering the period control turns on SF2/SF3 to scroll its value, and leaving it turns them
' off again.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports System.Windows.Forms

''' <summary>
''' 貸借・損益推移表エクセル出力クラス
''' </summary>
''' <remarks></remarks>
Public Class frmZaiKsTaishakuSonekiSuiihyoOutput

    ''' <summary>
    ''' Month rows loaded once at Load with argument 1 and filtered on Kikbn = 1 in IsValidForm;
    ''' stays Nothing if Load fails before the assignment.
    ''' </summary>
    Private tsukisuData As CZaiTsukisuExpansionData

#Region " イベント "

    ''' <summary>
    ''' 画面Load時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKsTaishakuSonekiSuiihyoOutput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Order matters here: the report list is set up first, then the period control is
        ' prefilled with SaishuShoriTsukiToki from the first basic-info row.
        Try
            lblExcelHelp.TabStop = False

            '印刷種類コンボボックスの制御
            GetReportList(GroupCode)

            '共通基本情報データを取ってくる(ZaiFwBasicInfoLogicGW)
            Dim basicInfoData As ZaiBasicInfoData = (New ZaiFwBasicInfoLogicGW).GetBasicInfoData(UserContext)

            'M_Tsukisu、M_Jigyoのデータを取ってくる(ZaiFwTsukisuCalcLogicGW)
            tsukisuData = (New ZaiFwTsukisuCalcLogicGW).GetTsukiInfoEx(UserContext, 1).TsukisuExpansionDs

            '集計期間
            uclToShukeiKikan.DBValue = basicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki

            '作成年月日
            txtCreateDate.Value = My.Computer.Clock.LocalTime

            ' The basic info is needed only for the prefill, so it is released at once; only
            ' tsukisuData is kept for the form's lifetime.
            basicInfoData.Dispose()
            basicInfoData = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を読み込み時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 画面終了時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKsTaishakuSonekiSuiihyoOutput_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Guards against Load having failed before tsukisuData was assigned.
            If tsukisuData IsNot Nothing Then
                tsukisuData.Dispose()
                tsukisuData = Nothing
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F9キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsTaishakuSonekiSuiihyoOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Try
            ' Validate commits the pending control edit first, so IsValidForm sees the value the
            ' user just typed.
            If Not Me.Validate() OrElse Not IsValidForm() Then
                Exit Sub
            End If

            Me.ShowProgress()
            Dim refOutputDataFlg As Boolean
            ' The second argument is "0" when optKessanShiwake0 is checked and "1" otherwise; the
            ' date goes as separate era, year, month and day parts.
            Dim resultData As ZaiKsTaishakuSonekiSuiihyoResultData =
                (New ZaiKsTaishakuSonekiSuiihyoOutputCreateLogicGW).CreateReportData(
                UserContext,
                NInt(uclToShukeiKikan.Value),
                IIf(optKessanShiwake0.Checked, "0", "1"),
                txtCreateDate.Era, txtCreateDate.Year, txtCreateDate.Month, txtCreateDate.Day)
            Me.CloseProgress()

            refOutputDataFlg = resultData.OutputDataFlg

            ' An empty result does not stop output outright: the user is asked, and answering Yes
            ' prints the report anyway.
            If Not refOutputDataFlg Then
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_OutputNoData") = Windows.Forms.DialogResult.Yes Then
                    refOutputDataFlg = True
                End If
            End If

            If refOutputDataFlg Then
                Dim info As PrintShijiDataInfo = New PrintShijiDataInfo
                ' The report is registered under the edit key with resultData as its data and no
                ' second argument, then started automatically.
                info.Add("ZaiKsTaishakuSonekiSuiihyoOutputEdit", Nothing, resultData)
                ReportStartCallingAuto(info)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時に例外が発生しました。", ex)
        Finally
            ' Runs on every path, so the progress display is closed even when CreateReportData
            ' throws before the normal close.
            Me.CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsTaishakuSonekiSuiihyoOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF2キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsTaishakuSonekiSuiihyoOutput_SF2KeyDown() Handles MyBase.SF2KeyDown

        Try
            ' SF2 and SF3 are enabled only while the period control has focus, so this check makes
            ' the keys do nothing elsewhere.
            If Not uclFunction.SF2Enabled Then Exit Sub

            ' True scrolls the period value one way (forward), and SF3 passes False for the other
            ' way.
            uclToShukeiKikan.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2押下時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' SF3キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsTaishakuSonekiSuiihyoOutput_SF3KeyDown() Handles MyBase.SF3KeyDown

        Try
            If Not uclFunction.SF3Enabled Then Exit Sub

            uclToShukeiKikan.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3押下時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' SF12キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsTaishakuSonekiSuiihyoOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' Closes every form managed by FormController, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 集計期間(至)に移された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShukeiKikan_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToShukeiKikan.Enter
        Try
            ' Enter and Leave pair up so the guide keys work only inside the period control.
            SetEnabledGuideFunction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("集計期間(至)へ移動時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 集計期間からの移動時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShukeiKikan_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToShukeiKikan.Leave
        Try
            SetEnabledGuideFunction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("集計期間からの移動時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' エクセルヘルプボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblExcelHelp_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblExcelHelp.LinkClicked
        Try
            ' A hidden temporary form acts as the help window's owner, and Using disposes it when
            ' the call returns.
            Using frm As New Form
                frm.Hide()
                HelpController.Instance.ShowHelp(frm, PathInfo.GetHelpChmPath(False) & "CMM.chm", "CmmExcelsettei.htm")
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ヘルプファイル表示時にエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "Privateメソッド"

    ''' <summary>
    ''' 案内前進後退有効無効設定
    ''' </summary>
    ''' <param name="isEnabled">True=前進後退ボタン有効 False=前進後退ボタン無効</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
        ' The key captions are blanked when the keys are disabled, so the function bar shows no
        ' label for them.
        If isEnabled Then
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF3KeyText = "案内後退"
        Else
            uclFunction.SF2KeyText = ""
            uclFunction.SF3KeyText = ""
        End If
        uclFunction.SF2Enabled = isEnabled
        uclFunction.SF3Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' 入力値の確認
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean

        ' Error marks from a previous run are cleared first, so only the checks below can set them
        ' again.
        uclToShukeiKikan.ClearError()
        txtCreateDate.ClearError()
        uclToShukeiKikan.Modified = False

        '作成年月日チェック
        If Not txtCreateDate.ErrorCheck() Then Return False

        'Check 集計期間
        If NStr(uclToShukeiKikan.DBValue) = "" Then
            ' An empty period stops here, before the month-table lookup, which would otherwise get
            ' a filter with no month value.
            uclToShukeiKikan.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            uclToShukeiKikan.Focus()
            Return False
        End If

        '事業年度期間チェック
        Dim SelectedRow As DataRow()
        'M_Tsukisu、M_Jigyoのデータを取ってきた時のデータテーブルから、事業年度・月が一致して有効のものをヒットさせる(1件)
        SelectedRow = tsukisuData.C_ZaiTsukisuExpansion.Select(String.Format("Kikbn = {0} AND Tsuki = {1} AND YukoKbn=True", 1, uclToShukeiKikan.Value), "")
        'Rowsデータが0の場合エラー
        If SelectedRow.Length < 1 Then
            ' Reached when no valid row matches; for example, a period value of 5 builds the
            ' filter "Kikbn = 1 AND Tsuki = 5 AND YukoKbn=True", and if that returns zero rows the
            ' month is outside the business year.
            uclToShukeiKikan.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni")
            uclToShukeiKikan.Focus()
            Return False
        End If

        ' The date check runs before the period checks, so a bad date is reported and the period
        ' is never examined.
        Return True

    End Function

#End Region

End Class
