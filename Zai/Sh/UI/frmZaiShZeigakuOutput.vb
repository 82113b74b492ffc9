' Runs a tax-amount report for a range of output months, from month validation through several
' server-side calculation steps to the report hand-off. Load fetches client, month-count, base,
' early-tax and invoice data into fields, and the F9 handler reads all of them later. F9 validates
' the months and may stop with a blocking message or a yes/no question about the cutoff-date
' rules. It then asks the user to confirm error entries, runs the totals, and picks a per-category
' calculation from the return-form kind, with an optional selection dialog. Finally it computes
' the tax and builds the report data. Cancelling any dialog closes the form.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports GrapeCity.Win.Input
Imports ZaiFwUI = Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Print-instruction screen built on the shared print base form, which supplies the function-key
''' events, the progress display and the report start used below.
''' </summary>
Public Class frmZaiShZeigakuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "変数定義"
    ' ファンクション[SF2]
    Private Const SF2Text As String = "案内前進"
    ' ファンクション[SF3]
    Private Const SF3Text As String = "案内後退"

    '顧問先マスタ情報
    Private m_KomonsakiInfo As CmmKomonsakiInfoData
    '月数データ
    Private m_tsukiInfo As CZaiTsukisuData
    '残高基本情報
    Private m_ZaiBasicInfo As ZaiBasicInfoData
    '顧問先早期消費税情報
    Private m_KomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData

    '顧問先インボイス情報
    Private m_CmmKomonsakiInvoiceInfo As CmmKomonsakiInvoiceInfoData

#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "プロパティ"
    '出力月(FROM)
    Private ReadOnly Property FromTsuki() As Integer
        Get
            ' Raw month value from the editor, null-replaced to an integer, as passed to every
            ' server call and to the month-table lookup.
            Return NullReplace.NInt(uclFromOutputMonth.DBValue)
        End Get
    End Property

    '出力月(TO)
    Private ReadOnly Property ToTsuki() As Integer
        Get
            Return NullReplace.NInt(uclToOutputMonth.DBValue)
        End Get
    End Property

    '出力月(FROM)の月数
    Private ReadOnly Property FromTsukisu() As Integer
        Get
            ' Count value of the chosen month; IsValidForm uses it, not the raw month value, to
            ' check that the range is in order.
            Return uclFromOutputMonth.GetTsukisu()
        End Get
    End Property

    '出力月(TO)の月数
    Private ReadOnly Property ToTsukisu() As Integer
        Get
            Return uclToOutputMonth.GetTsukisu()
        End Get
    End Property
#End Region

    Private Sub frmZaiShZeigakuOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Any failed fetch jumps to the catch, so the form never stays open with some of these
            ' fields unset; F9 depends on all five.
            m_KomonsakiInfo = (New ZaiFwUI.ServiceGateway.ZaiFwKomonsakiInfoLogicGW).GetKomonsakiInfoData(UserContext)
            '月数データの取得
            m_tsukiInfo = (New ZaiFwUI.ServiceGateway.ZaiFwTsukisuCalcLogicGW).GetTsukiInfo(UserContext, Fw.Data.ZaiFwConst.KiKbn.KariKikan)
            '残高基本情報の取得
            m_ZaiBasicInfo = (New ZaiFwUI.ServiceGateway.ZaiFwBasicInfoLogicGW).GetBasicInfoData(UserContext)
            '顧問先早期消費税情報の取得
            m_KomonsakiEarlyShohizeiInfo = (New ZaiFwUI.ServiceGateway.ZaiFwKomonsakiEarlyShohizeiInfoLogicGW).GetKomonsakiEarlyShohizeiInfoData(UserContext)
            '顧問先インボイス情報の取得
            m_CmmKomonsakiInvoiceInfo = (New ZaiFwUI.ServiceGateway.ZaiFwKomonsakiInvoiceInfoLogicGW).GetKomonsakiInvoiceInfoData(UserContext)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' Closes the screen right after the error so the user cannot start output without the
            ' loaded data.
            CloseMe()
        End Try
    End Sub

    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        Try
            ' SF2/SF3 page the month guide, so they are labelled and enabled only while a month
            ' editor has focus; the Leave handlers undo this.
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        Try
            ' Clears and disables the paging keys so that SF2/SF3 do nothing outside the month
            ' editors.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' After a guide pick, focus moves on as if the user had tabbed out, which also fires
            ' the Leave handler.
            Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
        Try
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
        Try
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Pressing Enter on an empty end month copies the start month, so a one-month range
            ' needs only one entry; Tab or other exit keys leave it empty.
            If e.Key = ExitKeys.Enter AndAlso uclToOutputMonth.Value Is Nothing Then
                uclToOutputMonth.Value = uclFromOutputMonth.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            Me.SelectNextControl(uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '事業区分別税額計算を行い、帳票集計を行う
    Private Sub frmZaiShZeigakuOutput_F9KeyDown() Handles Me.F9KeyDown
        Dim cShohizeiCalcLogicGW As ZaiShShohizeiCalcLogicGW
        Try
            If Me.Validate = False Then
                Return
            End If

            ShowProgress()

            If Not IsValidForm() Then
                Return
            End If

            ' Finds the month-table row whose Tsuki matches and whose KiKbn is 1 and takes its
            ' period start (the end month's period end on the next line); if no row matches,
            ' indexing (0) throws and the F9 catch reports it.
            Dim FromTsukiKikanFrom As Date = DirectCast(m_tsukiInfo.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = 1", FromTsuki)), CZaiTsukisuData.C_ZaiTsukisuRow())(0).KikanFrom
            Dim ToTsukiKikanTo As Date = DirectCast(m_tsukiInfo.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = 1", ToTsuki)), CZaiTsukisuData.C_ZaiTsukisuRow())(0).KikanTo

            '出力期間の至が2023/10/01以降で、年一括計算でない場合はメッセージを表示する
            Dim ZaiShohizeiSetting As ZaiShohizeiSetting = New ZaiShohizeiSetting(m_KomonsakiInfo, m_ZaiBasicInfo, m_KomonsakiEarlyShohizeiInfo)
            ' Settings for the client's starting fiscal year, used wherever early-tax rows exist,
            ' in place of the base-info values.
            Dim ZaiShohizeiSettingHanki As ZaiShohizeiSetting.ShohizeiInfo = ZaiShohizeiSetting.GetShohizeiSetting(UserContext.Komonsaki.FromJigyoNendo)
            ' Cutoff checks apply only when the output period ends on or after the hard-coded
            ' date.
            If ToTsukiKikanTo >= #10/1/2023# Then

                Dim AryShohizeiCalcMethodKbn As New List(Of String)({"0", "1", "3"})
                ' Blocks output when the base info has a calculation-method code of 0, 1 or 3, a
                ' debit code of "2" and year-lump calculation off; the message is shown and
                ' nothing runs.
                If AryShohizeiCalcMethodKbn.Contains(m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) AndAlso
                    m_ZaiBasicInfo.M_ZaiBasicInfo(0).DirectDebitKbn = "2" AndAlso
                    m_ZaiBasicInfo.M_ZaiBasicInfo(0).NenIkkatsuKeisanType = False Then

                    UIUtil.ShowMessage2(UserContext, "Zai_err_ShNenIkkatsuWirimodoshiTsumiage", "", "", "", "", "", "")
                    Return
                End If
                ' Same block as above but tested on the fiscal-year settings, and only when
                ' early-tax data was loaded and has rows.
                If m_KomonsakiEarlyShohizeiInfo IsNot Nothing AndAlso
                    m_KomonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 AndAlso AryShohizeiCalcMethodKbn.Contains(ZaiShohizeiSettingHanki.ShohizeiCalcMethodKbn) AndAlso
                    ZaiShohizeiSettingHanki.DirectDebitKbn = "2" AndAlso
                    ZaiShohizeiSettingHanki.NenIkkatsuKeisanType = False Then

                    UIUtil.ShowMessage2(UserContext, "Zai_err_ShNenIkkatsuWirimodoshiTsumiage", "", "", "", "", "", "")
                    Return
                End If
            End If

            '登録日の取得
            Dim RegistrationDate As Date = Nothing
            ' With no invoice rows, RegistrationDate keeps the Date default, and the tests below
            ' treat that as "no registration date".
            If m_CmmKomonsakiInvoiceInfo.M_CmmKomonsakiInvoiceInfo.Count() <> 0 Then
                '事業者登録日
                RegistrationDate = m_CmmKomonsakiInvoiceInfo.M_CmmKomonsakiInvoiceInfo(0).RegistrationDate
            End If

            ' Set by either rule below; it only triggers a yes/no question and never blocks output
            ' by itself.
            Dim existMessage As Boolean = False
            '1.出力期間が2023/10/01をまたぎ、登録日が2023/10/01より後の場合
            '2.出力期間の自が2023/10/01以降で、登録日より前の場合
            If (RegistrationDate <> Nothing AndAlso
               FromTsukiKikanFrom < #10/1/2023# AndAlso #10/1/2023# <= ToTsukiKikanTo AndAlso #10/1/2023# < RegistrationDate) OrElse
               (#10/1/2023# <= FromTsukiKikanFrom AndAlso FromTsukiKikanFrom < RegistrationDate) Then

                ' Example: period from before the cutoff to after it, registration after the
                ' cutoff, fiscal-year method "1" gives the question. The second rule cannot fire
                ' without a date, because no period start is earlier than the Date default.
                If m_KomonsakiEarlyShohizeiInfo IsNot Nothing AndAlso m_KomonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 Then
                    If ZaiShohizeiSettingHanki.ShohizeiCalcMethodKbn = "0" OrElse
                ZaiShohizeiSettingHanki.ShohizeiCalcMethodKbn = "1" Then
                        existMessage = True
                    End If
                Else
                    ' Without early-tax rows, the method code comes from the base info instead.
                    If m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "0" OrElse
               m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "1" Then
                        existMessage = True
                    End If
                End If

            End If

            '出力期間の至が2023/10/01以降で、登録日がない場合
            If ToTsukiKikanTo >= #10/1/2023# AndAlso RegistrationDate = Nothing Then
                ' No-registration case: checks only the base-info method, even when early-tax rows
                ' exist.
                If m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "0" OrElse
                    m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "1" Then
                    existMessage = True
                End If
            End If

            '確認メッセージ
            If existMessage Then
                ' Only an explicit No stops here; any other answer carries on to the calculation.
                If UIUtil.ShowMessage2(UserContext, "Zai_con_ShTsumiageFutekiyo", "", "", "", "", "", "") = Framework.UI.MessageDialogResult2.No Then
                    Return
                End If
            End If

            ' One gateway instance serves every calculation step below; the Finally block drops
            ' it.
            cShohizeiCalcLogicGW = New ZaiShShohizeiCalcLogicGW

            '消費税エラーリスト出力（明細）の取得
            Dim cErrorListData As CZaiShohizeiErrorListOutputMeisaiData
            ' Error-list rows for the same range and period kind; GetErrDenpyo decides whether the
            ' user must review them.
            cErrorListData = cShohizeiCalcLogicGW.CheckShohizeiError(UserContext, Fw.Data.ZaiFwConst.KiKbn.KariKikan, FromTsuki, ToTsuki, False)

            'エラー伝票の取得
            Dim arrErrorShiwake As Integer() = GetErrDenpyo(cErrorListData)
            ' Nothing means the error list was cancelled; an empty array means there were no
            ' errors, and the run goes on with nothing excluded.
            If arrErrorShiwake Is Nothing OrElse Me.DialogResult = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Return
            End If

            '帳票集計の実行
            Dim cShohizeiDenpyoShukeiInfo As CZaiTotalShohizeiDenpyoKekkaInfoData
            ' Document totals for the range; the serial numbers of the confirmed error entries are
            ' passed so the server can treat them apart.
            cShohizeiDenpyoShukeiInfo = cShohizeiCalcLogicGW.ShohizeiDenpyoShukei(UserContext, FromTsuki, ToTsuki, arrErrorShiwake)
            '第六種事業で出力かチェック
            If ZaiShzUICommon.CheckDai6Shu(FromTsuki, Fw.Data.ZaiFwConst.KiKbn.KariKikan, m_KomonsakiInfo, m_tsukiInfo, cShohizeiDenpyoShukeiInfo) Then
                ' Progress is closed before the message, because the form is closed straight after
                ' it.
                CloseProgress()
                UIUtil.ShowMessage(UserContext, "Zai_Err_Dai6shuOutput", "", "", "", "", "", "")
                Me.Close()
                Exit Sub
            End If

            Dim cJigyoBunruiCalcInfo As CZaiJigyoBunruiCalcKekkaInfoData = Nothing
            Dim cJigyoBunruiCalcInfo2 As CZaiJigyoBunruiCalcKekkaInfo2Data = Nothing
            Dim cDivideJudgementData As CZaiDivideJudgementData = Nothing
            Dim cDivideJigyoBunruiCalcVR051Data As CZaiDivideJigyoBunruiCalcVR051Data = Nothing
            Dim cDivideVR051CalcData As CZaiDivideVR051CalcData = Nothing

            '申告書様式の取得
            Dim ShinkokushoYoshikiKbn As ZaiShConst.ShinkokushoYoshikiKbn = ZaiShzUICommon.GetShohizeiShinkokushoYoshiki(FromTsuki, ToTsuki, Fw.Data.ZaiFwConst.KiKbn.KariKikan, m_tsukiInfo)

            ' Progress is hidden here because each branch below may open a modal selection dialog;
            ' it is shown again once the branches finish.
            CloseProgress()

            ' Computed for every branch; it feeds the VR051 branch and both the division control
            ' and the tax calculation after the branches.
            cDivideJudgementData = cShohizeiCalcLogicGW.DivideJudgement(UserContext, Fw.Data.ZaiFwConst.KiKbn.KariKikan, FromTsuki, ToTsuki)

            ' Single-rate and 20% forms fill the first result set; every other form fills the
            ' second, through one of three server calculations.
            If ShinkokushoYoshikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Tanitsu OrElse ShinkokushoYoshikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Kukubun20Per Then
                '帳票集計後の事業分類別計算（第一種事業）
                cJigyoBunruiCalcInfo = cShohizeiCalcLogicGW.JigyoBunruiCalc1(UserContext, cShohizeiDenpyoShukeiInfo)
                ' The selection dialog may replace the result with the user's choice, or return
                ' Nothing on cancel, which closes the form.
                cJigyoBunruiCalcInfo = GetKekkaDenpyo(cJigyoBunruiCalcInfo)
                If cJigyoBunruiCalcInfo Is Nothing Then
                    Me.Close()
                    Exit Sub
                End If
            ElseIf ShinkokushoYoshikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Kukubun30Per OrElse
                ShinkokushoYoshikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Kukubun100Per Then
                '帳票集計後の事業分類別計算（第二種事業）
                '帳票集計後の事業分類別計算（第三種事業）
                '帳票集計後の事業分類別計算（第四種事業）
                cJigyoBunruiCalcInfo2 = cShohizeiCalcLogicGW.JigyoBunruiCalc2(UserContext, cShohizeiDenpyoShukeiInfo)
                ' Same selection step for the second result type, reached through the second
                ' overload.
                cJigyoBunruiCalcInfo2 = GetKekkaDenpyo(cJigyoBunruiCalcInfo2)
                If cJigyoBunruiCalcInfo2 Is Nothing Then
                    Me.Close()
                    Exit Sub
                End If
            ElseIf ShinkokushoYoshikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Kukubun10Per8Per Or
                    ShinkokushoYoshikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Kukubun10Per8PerKeigen Then
                ' Both 10%/8% forms share this calculation and the same selection step.
                cJigyoBunruiCalcInfo2 = cShohizeiCalcLogicGW.JigyoBunruiCalc10Per(UserContext, cShohizeiDenpyoShukeiInfo)
                cJigyoBunruiCalcInfo2 = GetKekkaDenpyo(cJigyoBunruiCalcInfo2)
                If cJigyoBunruiCalcInfo2 Is Nothing Then
                    Me.Close()
                    Exit Sub
                End If
            Else
                '事業分類別按分計算・管理(VR051)を実行する
                cDivideJigyoBunruiCalcVR051Data = cShohizeiCalcLogicGW.DivideJigyoBunruiCalcControlVR051(
                    UserContext, cDivideJudgementData, arrErrorShiwake)

                ' The tax subsystem is reached through a copied user context, so switching it to
                ' "Shz" leaves this form's own context as it was.
                Dim fwkKomonsakiUtilLogic As New Framework.UI.ServiceGateway.FwkKomonsakiUtilLogicGW
                Dim shzUserContext As UserContextData = fwkKomonsakiUtilLogic.Copy2NewUserContext(MyBase.UserContext)
                shzUserContext = fwkKomonsakiUtilLogic.GetSubSystemUserContext(shzUserContext, shzUserContext.Komonsaki.NaibuID, "Shz")
                'パラレル実行でバージョン指定時
                shzUserContext.OwnerSubSystemID = MyBase.UserContext.SubSystemID
                ' Records the calling subsystem and its version on the copy, for the case where
                ' versions run side by side.
                shzUserContext.OwnerSubSystemVersion = MyBase.UserContext.SubSystemVersion

                ' The assembly file name is the base name with the target subsystem's version
                ' appended.
                Dim dllName As String = String.Format("Shz.BusinessLogic{0}.dll", shzUserContext.SubSystemVersion)
                Dim shz As Object = InstanceUtil.CreateInstance(dllName, "ShzZaimuLogic")
                ' Late-bound call; the result is cast to DataSet and checked for Nothing below.
                Dim ds = DirectCast(InstanceUtil.ExcuteInstanceMethod(shz, "GetShzTableIppan", shzUserContext), DataSet)

                ' Computed before the check below, so a result exists even when the selection
                ' dialog is skipped.
                cJigyoBunruiCalcInfo2 = cShohizeiCalcLogicGW.JigyoBunruiCalcVR051(UserContext, cShohizeiDenpyoShukeiInfo, cDivideJigyoBunruiCalcVR051Data)

                ' The selection dialog runs only when the first T_ShzBase row has a false
                ' NiwaritokureiKbn; if the table or row is missing, the dialog is skipped and the
                ' computed result is kept.
                If ds IsNot Nothing AndAlso ds.Tables("T_ShzBase") IsNot Nothing AndAlso ds.Tables("T_ShzBase").Rows.Count <> 0 AndAlso Not NullReplace.NBool(ds.Tables("T_ShzBase").Rows(0)("NiwaritokureiKbn")) Then
                    cJigyoBunruiCalcInfo2 = GetKekkaDenpyo(cJigyoBunruiCalcInfo2)
                End If

                ' Nothing here can only come from a cancelled selection dialog.
                If cJigyoBunruiCalcInfo2 Is Nothing Then
                    Me.Close()
                    Exit Sub
                End If
            End If

            ' No dialogs open from here until the no-data question, so progress stays up through
            ' the heavy calculations.
            ShowProgress()

            '課税区分別按分計算・管理(VR051)を実行する
            cDivideVR051CalcData = cShohizeiCalcLogicGW.DivideVR051CalcControl(
                UserContext, cDivideJudgementData, arrErrorShiwake)

            ' Takes both result sets; whichever one the branch did not fill is still Nothing.
            Dim cShohizeiCalcInfo As ZaiShShohizeiCalcInfoData

            '消費税計算
            cShohizeiCalcInfo = cShohizeiCalcLogicGW.ShohizeiCalc(UserContext, cShohizeiDenpyoShukeiInfo,
                                                                  cJigyoBunruiCalcInfo, cJigyoBunruiCalcInfo2, cDivideJudgementData, cDivideVR051CalcData,
                                                                  FromTsuki, ToTsuki, False, Fw.Data.ZaiFwConst.KiKbn.KariKikan, True)

            '集計期間の月数
            Dim intShukeiKikanFrom As Integer = uclFromOutputMonth.GetTsukisu()
            ' Same values as the FromTsukisu/ToTsukisu properties, passed as the period month
            ' counts for the report.
            Dim intShukeiKikanTo As Integer = uclToOutputMonth.GetTsukisu()

            Dim cOutputShohizeiData As ZaiShZeigakuOutputData

            ' Form kinds up to 3 use the older report builder, which takes both result sets; later
            ' kinds use the newer builder, which takes only the second one.
            If ShinkokushoYoshikiKbn <= 3 Then
                cOutputShohizeiData = (New ZaiShZeigakuOutputCreateLogicGW).CreateReportData(
                                                                                                UserContext,
                                                                                                cShohizeiDenpyoShukeiInfo,
                                                                                                cShohizeiCalcInfo,
                                                                                                cJigyoBunruiCalcInfo,
                                                                                                cJigyoBunruiCalcInfo2,
                                                                                                intShukeiKikanFrom,
                                                                                                intShukeiKikanTo,
                                                                                                ShinkokushoYoshikiKbn
                                                                                                )
            Else
                cOutputShohizeiData = (New ZaiShZeigakuAfter201910OutputCreateLogicGW).CreateReportData(
                                                                                    UserContext,
                                                                                    cShohizeiDenpyoShukeiInfo,
                                                                                    cShohizeiCalcInfo,
                                                                                    cJigyoBunruiCalcInfo2,
                                                                                    intShukeiKikanFrom,
                                                                                    intShukeiKikanTo,
                                                                                    ShinkokushoYoshikiKbn
                                                                                    )
            End If

            '帳票出力確認
            CloseProgress()

            ' Output goes ahead when data exists, or when the user answers Yes to printing with no
            ' data.
            Dim IsOutput As Boolean = True
            If cOutputShohizeiData.OutputDataFlg = False Then
                If UIUtil.ShowMessage(UserContext, "Zai_Con_OutputNoData", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                    IsOutput = True
                Else
                    IsOutput = False
                End If
            End If

            If IsOutput = True Then
                Dim printInfo As New PrintShijiDataInfo
                ' The report engine receives the built data under the edit-control name it
                ' expects.
                printInfo.Add("ZaiShZeigakuOutputEditControl", Nothing, cOutputShohizeiData)
                MyBase.ReportStartCallingAuto(printInfo)
            End If

            ' Drops the reference to the report data once it has been handed to the report start.
            cOutputShohizeiData = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Runs on every exit path, including the early returns, so progress never stays open;
            ' focus then goes back to the active control.
            CloseProgress()
            cShohizeiCalcLogicGW = Nothing
            If Me.ActiveControl IsNot Nothing Then
                Me.ActiveControl.Focus()
            End If
        End Try
    End Sub

    Private Sub frmZaiShZeigakuOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmZaiShZeigakuOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' Paging applies only to the month editor type; for other controls the key does
            ' nothing.
            If TypeOf Me.ActiveControl Is ZaiFwUI.ZaiFwTsukiAppointTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwUI.ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmZaiShZeigakuOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If TypeOf Me.ActiveControl Is ZaiFwUI.ZaiFwTsukiAppointTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwUI.ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmZaiShZeigakuOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Closes every form the shared controller manages, not only this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "メソッド"
    ''' <summary>
    '''   チェック
    ''' </summary>
    ''' <returns>チェック結果(True:有効 False:無効)</returns>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean

        ' Clears earlier error marks first, so only the field that fails now is marked.
        uclFromOutputMonth.ClearError()
        uclToOutputMonth.ClearError()

        Dim tsukisuCalcLogicGW As New ZaiFwUI.ServiceGateway.ZaiFwTsukisuCalcLogicGW

        ' Each failure closes progress first, because F9 showed it before calling here, then marks
        ' the field and moves focus to it.
        If uclFromOutputMonth.Value Is Nothing Then
            Me.CloseProgress()
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return False
        End If

        If uclToOutputMonth.Value Is Nothing Then
            Me.CloseProgress()
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        End If

        ' Example: start count 5 and end count 3 fails here; equal counts (one month) pass.
        If ToTsukisu < FromTsukisu Then
            Me.CloseProgress()
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    '''   エラー伝発生伝票の取得
    ''' </summary>
    ''' <param name="cErrorListData">エラー一覧情報</param>
    ''' <returns>エラー伝発生伝票の一次元目配列</returns>
    ''' <remarks>エラー伝が発生した伝票のシリアル番号を格納した配列を次元数１で返却する</remarks>
    Private Function GetErrDenpyo(ByVal cErrorListData As CZaiShohizeiErrorListOutputMeisaiData) As Integer()
        ' Collects distinct entry serial numbers only when the user accepts the error list.
        Dim selErrArray As New ArrayList
        Dim errRows() As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow

        ' Only rows with GyoKbn 1 count as errors; other rows in the list do not open the dialog.
        errRows = DirectCast(cErrorListData.C_ZaiShohizeiErrorListOutputMeisai.Select(String.Format("GyoKbn = {0}", 1)), _
                             CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())
        '消費税エラーリスト出力がある場合、一覧表を表示
        If errRows.Length > 0 Then
            ' Progress is hidden while the modal list is open and shown again only on OK.
            CloseProgress()
            Using f As New frmZaiShShohizeiErrorList
                f.ShohizeiErrorListOutputMeisai = cErrorListData
                If FormController.Instance.ShowDialog(f, Me, Nothing) = DialogResult.OK Then
                    ShowProgress()
                    'エラー伝票のシリアル番号を配列に格納
                    For i As Integer = 0 To errRows.Length - 1
                        ' Skips serials already collected; for example, rows with serials 5, 5 and
                        ' 7 give {5, 7}.
                        If Array.IndexOf(CType(selErrArray.ToArray(GetType(Integer)), Integer()), errRows(i).ShiwakeSerialNumber) = -1 Then
                            selErrArray.Add(errRows(i).ShiwakeSerialNumber)
                        End If
                    Next
                Else
                    ' Marks the form as cancelled and returns Nothing; F9 checks both and closes
                    ' the form.
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                    Return Nothing
                End If
            End Using
        End If

        ' With no error rows this is an empty array, not Nothing, so F9 continues.
        Return CType(selErrArray.ToArray(GetType(Integer)), Integer())
    End Function


    ''' <summary>
    '''   伝票を採用するか否かを選択する　First
    ''' </summary>
    ''' <param name="cJigyoBunruiCalcKekkaInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKekkaDenpyo(ByVal cJigyoBunruiCalcKekkaInfo As CZaiJigyoBunruiCalcKekkaInfoData) As CZaiJigyoBunruiCalcKekkaInfoData
        ' Zero result rows returns the input unchanged without a dialog; OK returns the dialog's
        ' edited data; cancel returns Nothing.
        If cJigyoBunruiCalcKekkaInfo.C_ZaiJigyoBunruiCalcKekkaInfo.Count > 0 Then
            Using f As New frmZaiSh8PerMinashiSelect()
                f.KazeiKikankeiInfo = cJigyoBunruiCalcKekkaInfo
                If FormController.Instance.ShowDialog(f, Me, Nothing) = DialogResult.OK Then
                    cJigyoBunruiCalcKekkaInfo = f.KazeiKikankeiInfo
                Else
                    Return Nothing
                End If
            End Using
        End If
        Return cJigyoBunruiCalcKekkaInfo
    End Function

    ''' <summary>
    '''   伝票を採用するか否かを選択する　Second
    ''' </summary>
    ''' <param name="cJigyoBunruiCalcKekkaInfo2"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKekkaDenpyo(ByVal cJigyoBunruiCalcKekkaInfo2 As CZaiJigyoBunruiCalcKekkaInfo2Data) As CZaiJigyoBunruiCalcKekkaInfo2Data
        ' Same contract as the first overload, using the second result type and its own selection
        ' dialog.
        If cJigyoBunruiCalcKekkaInfo2.C_ZaiJigyoBunruiCalcKekkaInfo2.Count > 0 Then
            Using f As New frmZaiSh6ShuMinashiSelect
                f.KazeiKikankeiInfo = cJigyoBunruiCalcKekkaInfo2
                If FormController.Instance.ShowDialog(f, Me, Nothing) = DialogResult.OK Then
                    cJigyoBunruiCalcKekkaInfo2 = f.KazeiKikankeiInfo
                Else
                    Return Nothing
                End If
            End Using
        End If
        Return cJigyoBunruiCalcKekkaInfo2
    End Function
#End Region

End Class
