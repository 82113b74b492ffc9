' Print-instruction screen built on the framework's print base form. On load, it sets the
' submission date's era to today's era and fills the base form's report list from the
' "KsChushoKaikei" group. When the "Ver31" option license is held, it also adds a second, manually
' defined report entry. The F9 handler reads each row's etc1 value to choose reports, gets one
' combined result from the service gateway and passes it to the base form's print start. The
' isLicence31 flag set at load is read again at print time, so printing depends on load having run
' first.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 中小会計要領チェックリスト出力画面クラス
''' </summary>
''' <remarks></remarks>
Public Class frmZaiKsChushoKaikeiYoryoCheckListOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' 2013/1/23 AddSatr Ver.31 保証料割引制度に該当フラグを追加
    ''' <summary> Ver.31 であるかどうか </summary>
    Private isLicence31 As Boolean = False
    ''' 2013/1/23 AddEnd

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' 画面ロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKsChushoKaikeiYoryoCheckListOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Any failure during setup is shown in a message box, and the form stays open with
        ' whatever was set before the exception.
        Try
            ' Taken out of the tab order, so keyboard focus moves only between the input controls.
            lblExcelHelp.TabStop = False

            '提出年月日の初期表示
            Dim teishutuDate As JapaneseEra = New JapaneseEra()
            Dim dtUtil As DateUtil = New DateUtil()
            ' Converts the current date to era form; only the era number is copied into the date
            ' box below, so the user still enters year, month and day.
            teishutuDate = dtUtil.ToJapaneseEra(Now)

            txtTeishutsuDate.EraNumber = teishutuDate.EraNumber

            ' 帳票グループコードの設定を行います。
            GetReportList(New String() {"KsChushoKaikei"})

            ' Ver.31 かどうか
            isLicence31 = Zai.Fw.UI.ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver31") = FwkConst.OptionLicenceKbn.Yes
            ' Ver.31 の場合、保証料割引用の帳票を追加する
            If (isLicence31) Then

                ' An upper bound of 1 gives two entries: entry 0 reproduces row 0 of the loaded
                ' group as it is, and entry 1 copies the same settings under a fixed form name.
                Dim OList(1) As Framework.Report.Engine.PrintShijiManualSettingInfo
                OList(0) = New Framework.Report.Engine.PrintShijiManualSettingInfo()
                '帳表名
                OList(0).ClassNameOmote = NullReplace.NStr(m_ReportList.Tables(0).Rows(0).Item("ClassName1"))
                OList(0).FormName = NullReplace.NStr(m_ReportList.Tables(0).Rows(0).Item("FormName"))
                OList(0).GroupCode = NullReplace.NStr(m_ReportList.Tables(0).Rows(0).Item("GroupCode"))
                OList(0).TeishutsuUse = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("Teishutsu"))
                OList(0).JumenUse = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("Jumen"))
                OList(0).Etc1Use = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("Etc1"))
                OList(0).Etc2Use = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("Etc2"))
                OList(0).HikaeUse = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("Hikae"))
                OList(0).JimushoHikaeUse = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("JimushoHikae"))

                OList(1) = New Framework.Report.Engine.PrintShijiManualSettingInfo()
                '帳表名
                OList(1).ClassNameOmote = NullReplace.NStr(m_ReportList.Tables(0).Rows(0).Item("ClassName1"))
                ' Only the form name differs from entry 0; both entries carry the same class name,
                ' group code and usage flags.
                OList(1).FormName = "保証料割引制度の利用に関する確認・同意書"
                OList(1).GroupCode = NullReplace.NStr(m_ReportList.Tables(0).Rows(0).Item("GroupCode"))
                OList(1).TeishutsuUse = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("Teishutsu"))
                OList(1).JumenUse = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("Jumen"))
                OList(1).Etc1Use = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("Etc1"))
                OList(1).Etc2Use = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("Etc2"))
                OList(1).HikaeUse = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("Hikae"))
                OList(1).JimushoHikaeUse = NullReplace.NBool(m_ReportList.Tables(0).Rows(0).Item("JimushoHikae"))

                ' 帳票グループコードの設定を行います。
                GetReportList(OList, True)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面ロード時にエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' F9（印刷）キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsChushoKaikeiYoryoCheckListOutput_F9KeyDown() Handles Me.F9KeyDown

        Try
            '入力チェック
            If txtTeishutsuDate.ErrorCheck = False Then
                Return
            End If

            '2009/02/18 ADD Start Ver.24 印刷部数 -->
            '印刷対象判断のフラグ
            Dim chkReportCheckList As Boolean = (NullReplace.NInt(m_ReportList.Tables(0).Rows(0).Item("etc1")) > 0)

            ' Ver.31 の場合、保証料割引帳票
            Dim chkReporthoshouryou As Boolean = (isLicence31 AndAlso NullReplace.NInt(m_ReportList.Tables(0).Rows(1).Item("etc1")) > 0)

            '印刷対象判断
            If (Not chkReportCheckList) AndAlso (Not chkReporthoshouryou) Then
                ' With etc1 at 0 in row 0 and the license off, both flags are False and this
                ' message appears; AndAlso keeps row 1 from being read at all when the license is
                ' off. DataTable column lookup by name ignores case, so "etc1" and "Etc1" name the
                ' same column.
                UIUtil.ShowInfomationMessage("印刷する帳表を指定してください。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information, False)
                Return
            End If
            '2009/02/18 ADD End

            'ロジック作成
            Dim rLogic As New ServiceGateway.ZaiKsChushoKaikeiYoryoOutputCreateLogicGW

            ' Both flags go to the gateway in one call, so a single result object carries data for
            ' whichever reports were chosen; for example, row 0 etc1 = 2 and row 1 etc1 = 0 sends
            ' True, False.
            Dim rData As Data.ZaiKsChushoKaikeiOutputResultData = rLogic.CreateReportData( _
                    UserContext, txtTeishutsuDate.Era, txtTeishutsuDate.Year, txtTeishutsuDate.Month, _
                    txtTeishutsuDate.Day, chkReportCheckList, chkReporthoshouryou)

            Dim sgyInfoCollection As New OutputInfoCollection
            ' One output entry is registered under row 0's class name with HTML as the output
            ' type, however many reports were flagged.
            sgyInfoCollection.add(UserContext, NullReplace.NStr(m_ReportList.Tables(0).Rows(0).Item("ClassName1")), 1, ReportSyurui.HTML, Nothing, rData)

            '印刷開始
            ReportStartCalling(sgyInfoCollection)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' F12（終了）キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsChushoKaikeiYoryoCheckListOutput_F12KeyDown() Handles Me.F12KeyDown

        ' Closes this form only, while other open screens stay, unlike the Shift+F12 handler.
        Try
            '画面クローズ
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時にエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' Shift+F12（全終了）キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsChushoKaikeiYoryoCheckListOutput_SF12KeyDown() Handles Me.SF12KeyDown

        ' The shared FormController instance closes every open screen, not just this one.
        Try
            '全終了＝全画面クローズ
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("全終了時にエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' リンク部分をクリックした時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblExcelHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblExcelHelp.LinkClicked
        Try
            ' A hidden throwaway form acts as owner for the help window and is disposed when the
            ' Using block ends.
            Using frm As New Form
                frm.Hide()
                ' The help file path is the framework help folder followed by CMM.chm, opened at
                ' the CmmExcelsettei.htm topic.
                HelpController.Instance.ShowHelp(frm, PathInfo.GetHelpChmPath(False) & "CMM.chm", "CmmExcelsettei.htm")
            End Using
        Catch ex As Exception
            ' A missing help file or any other failure here is reported in a message box instead
            ' of propagating out of the click handler.
            UIUtil.ShowErrorMessage("ヘルプファイル表示時にエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub
End Class
