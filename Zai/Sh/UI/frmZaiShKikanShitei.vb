' Drives a dialog where the user chooses whether consumption-tax journal slips are computed, which
' return type applies and a from/to period month. On OK it runs a chain of checks, prompts, popups
' and calculations, then opens the matching input form. Load fetches one result data object
' through a gateway. Every property wrapper reads a sub-table of that object, so it must be loaded
' before anything else runs. Closing writes that object back only when DialogResult is OK, which
' only the full OK path sets. One shared progress-dialog field is closed before each modal popup
' and reopened afterwards.
Imports System.Collections.Generic
Imports System.Linq
Imports System.DBNull
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports GrapeCity.Win.Input


''' <summary>
''' Keeps all screen state in m_KikanShiteiResultData and m_tsukiInfo. The handlers below read and
''' update those two fields rather than holding their own copies.
''' </summary>
Public Class frmZaiShKikanShitei

#Region "定数宣言"
    ''' <summary>簡易課税</summary>
    Private Const KaniKazeiKbn As String = "1"
    ''' <summary>免税課税</summary>
    Private Const MenzeiKazeiKbn As String = "0"
    ''' <summary>申告書様式区分:旧</summary>
    Private Const ShinkokushoYoshikiKbnKyu As String = "0"
    ''' <summary>申告書様式区分:新</summary>
    Private Const ShinkokushoYoshikiKbnShin As String = "1"
    ''' <summary>申告書様式区分:新2</summary>
    Private Const ShinkokushoYoshikiKbnShin2 As String = "2"
    ''' <summary>申告書様式区分:H27(改正後)</summary>
    Private Const ShinkokushoYoshikiKbnH27Y10M As String = "3"

    ''' <summary>申告書様式区分:R1.10改正後</summary>
    Private Const ShinkokushoYoshikiKbnR1Y10M As String = "4"

#End Region '"定数宣言"

#Region "プロパティー"
    ''' <summary>期間指定の結果データ</summary>
    Private m_KikanShiteiResultData As ZaiShKikanShiteiResultData

    ''' <summary>
    ''' Month table loaded once at Load. btnOK_Click filters its C_ZaiTsukisu rows by Tsuki and
    ''' KiKbn = 1 to turn a month number into a period start or end date.
    ''' </summary>
    Private m_tsukiInfo As CZaiTsukisuData

    ''' <summary>プログレス</summary>
    Private myProgress As JalnorexProgressDialog

    ''' <summary>
    ''' Wraps the single data object that Closing and the forced-flag save pass to the gateway's
    ''' SetData. The other properties read sub-tables straight out of it.
    ''' </summary>
    Private Property KikanShiteResultData() As ZaiShKikanShiteiResultData
        Get
            Return Me.m_KikanShiteiResultData
        End Get
        Set(ByVal value As ZaiShKikanShiteiResultData)
            Me.m_KikanShiteiResultData = value
        End Set
    End Property

    ''' <value>M_CmmKomonsakiInfo テーブルの行</value>
    Private ReadOnly Property KomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return Me.m_KikanShiteiResultData.CmmKomonsakiInfo
        End Get
    End Property

    ''' <value>M_ZaiBasicInfo テーブルの行</value>
    Private Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return Me.m_KikanShiteiResultData.ZaiBasicInfo
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            Me.m_KikanShiteiResultData.ZaiBasicInfo = value
        End Set
    End Property

    ''' <value>M_CmmKomonsakiShoriKbn テーブルの行</value>
    Private ReadOnly Property KomonsakiShoriKbnData() As CmmKomonsakiShoriKbnData
        Get
            Return Me.m_KikanShiteiResultData.CmmKomonsakiShoriKbn
        End Get
    End Property

    ''' <summary>
    ''' May be Nothing. btnOK_Click checks for Nothing and for zero rows before reading it.
    ''' </summary>
    Private ReadOnly Property CmmKomonsakiEarlyShohizeiInfoData() As CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return Me.m_KikanShiteiResultData.CmmKomonsakiEarlyShohizeiInfo
        End Get
    End Property
    ''' <summary>
    ''' btnOK_Click reads RegistrationDate only from row 0, and only when the table has rows.
    ''' </summary>
    Private ReadOnly Property CmmKomonsakiInvoiceInfoData() As CmmKomonsakiInvoiceInfoData
        Get
            Return Me.m_KikanShiteiResultData.CmmKomonsakiInvoiceInfo
        End Get
    End Property
#End Region

#Region "画面ロード"
    ''' <summary>
    ''' 画面ロード時
    ''' </summary>
    Private Sub frmZaiSwTekiyoInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        Try
            '期間指定データ取得
            Dim bizLogic As New ZaiShKikanShiteiBusinessLogicGW()
            ' Must come before SetData, which reads row 0 of the basic info out of this object.
            Me.KikanShiteResultData = bizLogic.GetData(Me.UserContext)
            ' Loaded with argument 1; btnOK_Click later filters the same rows with KiKbn = 1.
            Me.m_tsukiInfo = (New ZaiFwTsukisuCalcLogicGW()).GetTsukiInfo(Me.UserContext, 1)
            '画面へ
            Me.SetData()
        Catch ex As Exception
            ' Closes the form after a load failure, because the properties would otherwise
            ' dereference data that was never loaded.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)
            'フォームを閉じる（画面焼き付き対策）
            Me.CloseMe()
        End Try
    End Sub
#End Region

#Region "画面クロージング"
    ''' <summary>
    ''' 画面クロージング時
    ''' </summary>
    Private Sub frmZaiShKikanShitei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles MyBase.Closing
        Try
            '期間指定データ保存
            Dim bizLogic As New ZaiShKikanShiteiBusinessLogicGW()
            ' Only an OK result persists changes. Cancel, every early Close inside btnOK_Click and
            ' all error paths discard edits to the result data. That is why btnOK_Click saves a
            ' changed prompt flag itself.
            If (Me.DialogResult = System.Windows.Forms.DialogResult.OK) Then
                bizLogic.SetData(Me.UserContext, Me.KikanShiteResultData)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "キーが押された時の処理"
    Private Sub frmZaiShKikanShitei_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Shift+F2 and Shift+F3 call PageScroll with True and False on the focused month
            ' editor. The key is marked handled even when another control has focus.
            If e.Shift AndAlso e.KeyCode = Keys.F2 Then
                ' No active control means nothing to page, but the key is still consumed below.
                If Me.ActiveControl Is Nothing Then
                ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                    DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
                End If
                e.Handled = True
            ElseIf e.Shift AndAlso e.KeyCode = Keys.F3 Then
                If Me.ActiveControl Is Nothing Then
                ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                    DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
                End If
                e.Handled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キーが押された時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "消費税仕訳伝票算出区分が切り替わった時"
    Private Sub optShohizeiShiwakeSanshutsuKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optShohizeiShiwakeSanshutsuKbn1.CheckedChanged, optShohizeiShiwakeSanshutsuKbn0.CheckedChanged
        Try
            ' Both option buttons share this handler. The event from the button being unchecked is
            ' ignored, so the panel follows only the newly checked button.
            Dim optBtn As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)
            If (optBtn.Checked = False) Then
                Return
            End If
            ' Kbn1 disables the period panel and Kbn0 enables it. Kbn0 is also what makes
            ' btnOK_Click validate the period and compute slips.
            If (optBtn.Name.Equals(Me.optShohizeiShiwakeSanshutsuKbn1.Name)) Then
                ' しない
                Me.pnlCalcKikan.Enabled = False
            ElseIf (optBtn.Name.Equals(Me.optShohizeiShiwakeSanshutsuKbn0.Name)) Then
                ' する。
                Me.pnlCalcKikan.Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税仕訳伝票算出区分が切り替わった時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "計算期間月(自)でポップアップガイドを選択した時"
    Private Sub uclFromCalcKikan_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromCalcKikan.GuideSelected
        Try
            ' After a guide pick, focus moves to the next control in tab order so entry can
            ' continue without the mouse.
            Me.SelectNextControl(Me.uclFromCalcKikan, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("計算期間月(自)でポップアップガイドを選択した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 計算期間月(至)からキー押下でフォーカスが外れる時
    ''' </summary>
    Private Sub uclToMonth_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToCalcKikan.KeyExit
        Try
            ' Leaving the To month with the Down key while it is empty copies the From month. For
            ' example, From 4 and an empty To becomes 4 to 4, so a one-month period needs only one
            ' entry.
            If (e.Key = ExitKeys.Down) AndAlso (Me.uclToCalcKikan.DBValue Is DBNull.Value) Then
                Me.uclToCalcKikan.DBValue = Me.uclFromCalcKikan.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("計算期間月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "計算期間月(至)でポップアップガイドを選択した時"
    Private Sub uclToCalcKikan_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToCalcKikan.GuideSelected
        Try
            ' Same focus hand-off as the From guide, moving on from the To editor.
            Me.SelectNextControl(Me.uclToCalcKikan, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("計算期間月(至)でポップアップガイドを選択した時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "ＯＫボタン押下時"
    ''' <summary>
    ''' Runs the whole confirmation flow. Each check that ends it calls Close and returns without
    ''' setting DialogResult OK, so Closing saves nothing. Only the full path sets OK. The Finally
    ''' closes any progress dialog left open by an early return or an exception.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim htFromJigyoNendoDate As DateTime
            Dim htToJigyoNendoDate As DateTime
            ' The period is validated only when slips are computed; otherwise the month editors
            ' may stay empty.
            If Me.optShohizeiShiwakeSanshutsuKbn0.Checked Then
                If Not Me.IsValidShKikanShitei Then
                    Return
                End If
            End If
            Dim bizLogic As ZaiShShohizeiCalcLogicGW = New ZaiShShohizeiCalcLogicGW
            ' CType of Nothing to Integer yields 0. With slip computation off and empty editors,
            ' both month numbers therefore become 0.
            Dim shikiFromKeisanKikanTsukiSu As Integer = CType(Me.uclFromCalcKikan.Value, Integer)
            Dim shikiToKeisanKikanTsukiSu As Integer = CType(Me.uclToCalcKikan.Value, Integer)

            '課税区分 1：簡易課税 0：免税課税
            Dim strKazeiKbn As String = KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            Dim registrationDate As DateTime = New DateTime
            ' Encodes the return type as 1 plus the checked option index: Kakutei 1, Chukan 2,
            ' ShuseiKakutei 3, ShuseiChukan 4. CheckKaniChukanDai6Shu tests for 2 or 4, the two
            ' interim variants. With no option checked the value stays 1.
            Dim iShinkokushoYoshiki As Integer = 1
            '申告書様式
            If Me.optShinkokushoKbn0.Checked Then
                iShinkokushoYoshiki += 0
            ElseIf Me.optShinkokushoKbn1.Checked Then
                iShinkokushoYoshiki += 1
            ElseIf Me.optShinkokushoKbn2.Checked Then
                iShinkokushoYoshiki += 2
            ElseIf Me.optShinkokushoKbn3.Checked Then
                iShinkokushoYoshiki += 3
            End If

            Dim cmmErrListData As CZaiShohizeiErrorListOutputMeisaiData
            Dim errDenpyoIdxAry As Integer()
            Dim shohizeiDenpyoKekkaInfo As CZaiTotalShohizeiDenpyoKekkaInfoData
            '消費税仕訳伝票算出する場合
            If Me.optShohizeiShiwakeSanshutsuKbn0.Checked Then
                ' The progress dialog may be closed and reopened inside GetErrDenpyo while the
                ' error list is shown.
                Me.ShowProgress()
                '消費税伝票エラーチェック
                cmmErrListData = bizLogic.CheckShohizeiError(Me.UserContext, 1, shikiFromKeisanKikanTsukiSu, shikiToKeisanKikanTsukiSu, False)
                'エラー伝票を取得
                errDenpyoIdxAry = Me.GetErrDenpyo(cmmErrListData)
                ' Nothing means the error list was cancelled. GetErrDenpyo has already set
                ' DialogResult to Cancel, so this Close skips the save. An empty array, meaning no
                ' errors, continues the flow.
                If errDenpyoIdxAry Is Nothing Then
                    Me.Close()
                    Return
                End If
                ' 消費税伝票集計
                shohizeiDenpyoKekkaInfo = bizLogic.ShohizeiDenpyoShukei(Me.UserContext, _
                                                                         shikiFromKeisanKikanTsukiSu, _
                                                                         shikiToKeisanKikanTsukiSu, _
                                                                         errDenpyoIdxAry)
                Me.CloseProgress()

                '第6種事業発生割
                If ZaiShzUICommon.CheckDai6Shu(shikiFromKeisanKikanTsukiSu, ZaiFwConst.KiKbn.Kikan, KomonsakiInfoData, m_tsukiInfo, shohizeiDenpyoKekkaInfo) Then
                    Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_Dai6shuOutput2")
                    Me.Close()
                    Return
                End If

                '簡易課税・中間申告の第6種事業チェック
                Dim shikiFromDate As DateTime = CType(m_tsukiInfo.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = 1", shikiFromKeisanKikanTsukiSu)), CZaiTsukisuData.C_ZaiTsukisuRow())(0).KikanFrom
                ' Ends the flow for simplified, interim returns whose fiscal year straddles the
                ' boundary day and which involve sixth-kind business.
                If CheckKaniChukanDai6Shu(Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0), _
                                                 shikiFromDate, _
                                                 iShinkokushoYoshiki, _
                                                 shohizeiDenpyoKekkaInfo) Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Dai6shuOutput3")
                    Me.Close()
                    Return
                End If

                ' Returns which transitional-measure prompts apply. The two Boolean flags from row
                ' 0 of the basic info switch each check on or off, and the prompts below can clear
                ' them.
                Dim delegatedKeikaSochi As frmZaiShKikanShitei.KeikaSochiResult = Me.CheckKeikaSochi(Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0), _
                                                                                                     shikiFromDate, _
                                                                                                     shohizeiDenpyoKekkaInfo, _
                                                                                                     Me.BasicInfoData.M_ZaiBasicInfo(0).Dai4Shu5ShuMinashiShiireCheckExecKbn, _
                                                                                                     Me.BasicInfoData.M_ZaiBasicInfo(0).Dai5Shu6ShuMinashiShiireCheckExecKbn)
                Dim forciblyCheckedSaved As Boolean = False
                Dim isCancel As Boolean = False
                '経過措置
                If delegatedKeikaSochi = frmZaiShKikanShitei.KeikaSochiResult.Dai4Shu5Shu _
                OrElse delegatedKeikaSochi = frmZaiShKikanShitei.KeikaSochiResult.Both Then
                    ' Ticking the dialog's checkbox clears this prompt's flag, so CheckKeikaSochi
                    ' skips it on later runs. Answering Yes cancels the flow.
                    Dim mr As MessageInfoResultData = UIUtil.ShowMessage(UserContext, "Zai_Con_Dai4_5shuMinashiShiire", Nothing, True)
                    If mr.IsCheckBox Then
                        Me.BasicInfoData.M_ZaiBasicInfo(0).Dai4Shu5ShuMinashiShiireCheckExecKbn = False
                        forciblyCheckedSaved = True
                    End If
                    If mr.DialogResult = System.Windows.Forms.DialogResult.Yes Then
                        isCancel = True
                    End If
                End If
                ' The second prompt appears only if the first was not answered Yes. For example,
                ' with Both and No on the first prompt, both prompts may clear their flags.
                If isCancel = False Then
                    If (delegatedKeikaSochi = frmZaiShKikanShitei.KeikaSochiResult.Dai5Shu6Shu) OrElse _
                       (delegatedKeikaSochi = frmZaiShKikanShitei.KeikaSochiResult.Both) Then
                        Dim mr As MessageInfoResultData = UIUtil.ShowMessage(UserContext, "Zai_Con_Dai5_6shuMinashiShiire", Nothing, True)
                        If mr.IsCheckBox Then
                            Me.BasicInfoData.M_ZaiBasicInfo(0).Dai5Shu6ShuMinashiShiireCheckExecKbn = False
                            forciblyCheckedSaved = True
                        End If
                        If mr.DialogResult = System.Windows.Forms.DialogResult.Yes Then
                            isCancel = True
                        End If
                    End If
                End If
                ''チェックフラグが変更された場合、DBに保存する
                If forciblyCheckedSaved Then
                    Dim loadLogic As New ZaiShKikanShiteiBusinessLogicGW
                    loadLogic.SetData(Me.UserContext, Me.KikanShiteResultData)
                    loadLogic = Nothing
                End If
                ''キャンセルの場合、画面を閉じる
                If isCancel Then
                    Me.Close()
                    Return
                End If
            End If

            ' registrationDate keeps DateTime's default, MinValue, when there is no invoice row.
            ' Later checks treat MinValue as not registered.
            If Me.CmmKomonsakiInvoiceInfoData.M_CmmKomonsakiInvoiceInfo.Count <> 0 Then
                registrationDate = Me.CmmKomonsakiInvoiceInfoData.M_CmmKomonsakiInvoiceInfo(0).RegistrationDate
            End If

            Dim komonsakiUtilLogicGW As New Jalnorex.Ixvorio.Framework.UI.ServiceGateway.FwkKomonsakiUtilLogicGW
            ' Builds a context for subsystem "Shz" whose owner fields point back at this
            ' subsystem. It is used only to call the logic object loaded by name below.
            Dim sysUserContext As UserContextData = komonsakiUtilLogicGW.Copy2NewUserContext(Me.UserContext)
            sysUserContext = komonsakiUtilLogicGW.GetSubSystemUserContext(sysUserContext, sysUserContext.Komonsaki.NaibuID, "Shz")
            sysUserContext.OwnerSubSystemID = Me.UserContext.SubSystemID
            sysUserContext.OwnerSubSystemVersion = Me.UserContext.SubSystemVersion
            ' The assembly name embeds the subsystem version; for example, version 5 gives
            ' "Shz.BusinessLogic5.dll". The type and its methods are resolved by name strings, so
            ' renaming them breaks this only at run time.
            Dim assemblyName As String = String.Format("Shz.BusinessLogic{0}.dll", sysUserContext.SubSystemVersion)
            Dim businessLogic As Object = InstanceUtil.CreateInstance(assemblyName, "ShzZaimuLogic")

            Dim shohiZeigakuSaiyoAmt As Decimal = 0D
            Dim dtLoad As DataSet
            Dim nibariTokureiKbn As Boolean = False
            ' Calculation-method codes that trigger the lump-sum calculation check further down.
            Dim aryUriageKbn As List(Of String) = New List(Of String)(New String() {"0", "1", "3"})
            ' Simplified taxpayers read NiwaritokureiKbn from the simplified return table and
            ' others from the general one. In both cases row 0 must exist.
            If strKazeiKbn.Equals(KaniKazeiKbn) Then
                dtLoad = CType(InstanceUtil.ExcuteInstanceMethod(businessLogic, "GetShzTableKani", New Object() {sysUserContext}), DataSet)
                nibariTokureiKbn = NullReplace.NBool(dtLoad.Tables("T_ShzVR051ShinkokushoKani").Rows(0)("NiwaritokureiKbn"))
            Else
                dtLoad = CType(InstanceUtil.ExcuteInstanceMethod(businessLogic, "GetShzTableIppan", New Object() {sysUserContext}), DataSet)
                nibariTokureiKbn = NullReplace.NBool(dtLoad.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)("NiwaritokureiKbn"))
            End If
            ' Each date stays MinValue when its editor is empty. Every later comparison against a
            ' fixed date then falls on the before side.
            If (Me.uclFromCalcKikan.Value IsNot Nothing) Then
                htFromJigyoNendoDate = CType(m_tsukiInfo.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = 1", shikiFromKeisanKikanTsukiSu)), CZaiTsukisuData.C_ZaiTsukisuRow())(0).KikanFrom
            End If
            If (Me.uclToCalcKikan.Value IsNot Nothing) Then
                htToJigyoNendoDate = CType(m_tsukiInfo.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = 1", shikiToKeisanKikanTsukiSu)), CZaiTsukisuData.C_ZaiTsukisuRow())(0).KikanTo
            End If

            Dim shohizeiSetterFrom2023 As New ZaiShohizeiSetting(KomonsakiInfoData, BasicInfoData, CmmKomonsakiEarlyShohizeiInfoData)
            ' Settings in effect from the advisor's fiscal-year start, built from the three data
            ' sets. They replace the basic-info values in the checks below whenever early-tax rows
            ' exist.
            Dim shohizeiInfoFrom2023 As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetterFrom2023.GetShohizeiSetting(Me.UserContext.Komonsaki.FromJigyoNendo)

            '二割特例時の売上高が1000万以下かどうか判断する
            Dim RowFiscalYearSales As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow = Me.KikanShiteResultData.ZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.FindByJimushoIDNaibuIDKiKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, "3")
            If (RowFiscalYearSales IsNot Nothing) Then
                shohiZeigakuSaiyoAmt = RowFiscalYearSales.KazeiUriagedaka + RowFiscalYearSales.YushutuUriagedaka
            End If

            '二割特例判断
            If New DateTime(2023, 10, 1) <= htToJigyoNendoDate AndAlso htFromJigyoNendoDate <= New DateTime(2026, 9, 30) AndAlso shohiZeigakuSaiyoAmt <= 10000000 AndAlso nibariTokureiKbn = False Then
                'メッセージは二割特例時1000万以下に適用する
                UIUtil.ShowMessage2(Me.UserContext, "Zai_inf_ShNiwaritokurei")

            End If

            'R5.10.1以降を含む場合のメッセージ
            If htToJigyoNendoDate >= New DateTime(2023, 10, 1) Then
                ' For periods reaching the cut-off date, a method code in aryUriageKbn with
                ' DirectDebitKbn "2" requires NenIkkatsuKeisanType. Otherwise an error is shown
                ' and the form closes.
                If aryUriageKbn.Contains(Me.BasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    If Me.BasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn = "2" Then
                        If Me.BasicInfoData.M_ZaiBasicInfo(0).NenIkkatsuKeisanType = False Then
                            UIUtil.ShowMessage2(Me.UserContext, "Zai_err_ShNenIkkatsuWirimodoshiTsumiage")
                            Me.Close()
                            Return
                        End If
                    End If
                End If

                ' The same requirement is checked again against the fiscal-year settings, but only
                ' when early-tax rows exist.
                If (Not CmmKomonsakiEarlyShohizeiInfoData Is Nothing AndAlso CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0) Then
                    If aryUriageKbn.Contains(shohizeiInfoFrom2023.ShohizeiCalcMethodKbn) Then
                        If shohizeiInfoFrom2023.DirectDebitKbn = "2" Then
                            If shohizeiInfoFrom2023.NenIkkatsuKeisanType = False Then
                                UIUtil.ShowMessage2(Me.UserContext, "Zai_err_ShNenIkkatsuWirimodoshiTsumiage")
                                Me.Close()
                                Return
                            End If
                        End If
                    End If
                End If

            End If

            ' Collects two separate conditions so the accumulation confirmation is shown at most
            ' once.
            Dim tsumiageMsgFlg As Boolean = False

            'インボイス登録日以降の期間を含む場合
            If (registrationDate <> Date.MinValue AndAlso htFromJigyoNendoDate < New DateTime(2023, 10, 1) AndAlso New DateTime(2023, 10, 1) <= htToJigyoNendoDate AndAlso New DateTime(2023, 10, 1) < registrationDate) _
                OrElse (New DateTime(2023, 10, 1) <= htFromJigyoNendoDate AndAlso htFromJigyoNendoDate < registrationDate) Then
                ' Method code "0" or "1" sets the flag. The code comes from the fiscal-year
                ' settings when early-tax rows exist, otherwise from the basic info.
                If (Not Me.CmmKomonsakiEarlyShohizeiInfoData Is Nothing AndAlso CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0) Then
                    If shohizeiInfoFrom2023.ShohizeiCalcMethodKbn = "0" OrElse shohizeiInfoFrom2023.ShohizeiCalcMethodKbn = "1" Then
                        tsumiageMsgFlg = True
                    End If
                Else
                    If BasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "0" OrElse BasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "1" Then
                        tsumiageMsgFlg = True
                    End If
                End If
            End If

            ' No registration at all and a period reaching the cut-off also sets the flag. This
            ' case is always checked against the basic info.
            If New DateTime(2023, 10, 1) <= htToJigyoNendoDate AndAlso registrationDate = Date.MinValue Then
                If BasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "0" OrElse BasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "1" Then
                    tsumiageMsgFlg = True
                End If
            End If

            ' Thanks to AndAlso, the confirmation is shown only when the flag is set. Answering
            ' Yes abandons the flow.
            If tsumiageMsgFlg AndAlso UIUtil.ShowMessage2(Me.UserContext, "Zai_con_ShTsumiageFutekiyo") = MessageDialogResult2.Yes Then
                Me.Close()
                Return
            End If

            ' Progress is closed before the modal style popup, as it is before every popup in this
            ' form.
            Me.CloseProgress()


            '様式選択
            Dim strYoshikiKbn As String = String.Empty
            Dim fuhyoYoshikiKbn As String = String.Empty
            Using popup As New frmZaiShVR051YoshikiSelect
                popup.FromCalcKikan = shikiFromKeisanKikanTsukiSu
                popup.ToCalcKikan = shikiToKeisanKikanTsukiSu
                ' True only when early-tax rows exist and row 0's KazeiKbn is "0". Otherwise the
                ' popup receives False.
                popup.IsEarlyMenzei = If(Not CmmKomonsakiEarlyShohizeiInfoData Is Nothing AndAlso CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 AndAlso CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo(0).KazeiKbn.Equals("0") = True, True, False)
                popup.ShohizeiDenpyoKekkaInfo = shohizeiDenpyoKekkaInfo
                If (FormController.Instance.ShowDialog(popup, Me) <> Windows.Forms.DialogResult.OK) Then
                    'キャンセルなら1行前に戻る　⇒　フローからの戻りが必要
                    Me.Close()
                    Return
                End If
                ' The chosen style code and attached-table style code drive every branch that
                ' follows, including the choice of input form.
                strYoshikiKbn = popup.ShinkokushoYoshikiKbn
                fuhyoYoshikiKbn = popup.FuhyoYoshikiKbn
            End Using
            Me.ShowProgress()
            '消費税仕訳伝票を算出する場合
            If optShohizeiShiwakeSanshutsuKbn0.Checked Then
                ' Style "0" drops rows with ZeiritsuKbn '1' or '3'. Select returns a separate
                ' array, so removing rows while looping over it does not disturb the loop.
                If strYoshikiKbn.Equals(ShinkokushoYoshikiKbnKyu) Then
                    '旧様式の場合、ZeiritsuKbn='1'、'3'を消去
                    Dim shohizeiDenpyoKekkaInfoFuhyoYoshikiKyu() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow _
                    = CType(shohizeiDenpyoKekkaInfo.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select("ZeiritsuKbn IN('1', '3')"),  _
                            CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
                    For Each row As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow In shohizeiDenpyoKekkaInfoFuhyoYoshikiKyu
                        shohizeiDenpyoKekkaInfo.C_ZaiTotalShohizeiDenpyoKekkaInfo.RemoveC_ZaiTotalShohizeiDenpyoKekkaInfoRow(row)
                    Next
                ElseIf strYoshikiKbn.Equals(ShinkokushoYoshikiKbnShin) OrElse _
                        strYoshikiKbn.Equals(ShinkokushoYoshikiKbnShin2) OrElse
                        strYoshikiKbn.Equals(ShinkokushoYoshikiKbnH27Y10M) Then
                    ' For styles "1" to "3", rows with ZeiritsuKbn '1' or '2' are dropped only
                    ' when the attached-table style is "0".
                    If fuhyoYoshikiKbn.Equals("0") Then
                        ' 付表様式区分が0の場合、ZeiritsuKbn='1'、'2'を消去
                        Dim shohizeiDenpyoKekkaInfoItti() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow _
                        = CType(shohizeiDenpyoKekkaInfo.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select("ZeiritsuKbn IN('1', '2')"), _
                                 CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
                        For Each row As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow In shohizeiDenpyoKekkaInfoItti
                            shohizeiDenpyoKekkaInfo.C_ZaiTotalShohizeiDenpyoKekkaInfo.RemoveC_ZaiTotalShohizeiDenpyoKekkaInfoRow(row)
                        Next
                    End If
                End If

                '割り戻し仕入税額集計区分判定
                Dim retCZaiDivideJudgementData As CZaiDivideJudgementData = bizLogic.DivideJudgement(Me.UserContext, 1, shikiFromKeisanKikanTsukiSu, shikiToKeisanKikanTsukiSu)
                '事業分類別課税売上計算
                Dim vr030CalcData As CZaiJigyoBunruiCalcKekkaInfoData
                Dim vr030CalcData2 As CZaiJigyoBunruiCalcKekkaInfo2Data
                ' Each style branch fills only one of vr030CalcData and vr030CalcData2, and the
                ' other is passed to ShohizeiCalc as Nothing. Styles "0" and "1" use the first
                ' type; "2" and later use the second.
                If strYoshikiKbn.Equals("0") OrElse strYoshikiKbn.Equals("1") Then
                    If strYoshikiKbn.Equals("0") Then
                        '20％適用前の場合
                        vr030CalcData = bizLogic.JigyoBunruiCalc(Me.UserContext, shohizeiDenpyoKekkaInfo)
                    Else
                        '20％適用後の場合
                        vr030CalcData = bizLogic.JigyoBunruiCalc1(Me.UserContext, shohizeiDenpyoKekkaInfo)
                    End If

                    '経過措置版の場合、選択画面起動
                    vr030CalcData = Me.GetKekkaInfo(strKazeiKbn, vr030CalcData, strYoshikiKbn, fuhyoYoshikiKbn)
                    If vr030CalcData Is Nothing Then
                        Me.Close()
                        Return
                    End If
                ElseIf strYoshikiKbn.Equals("2") OrElse strYoshikiKbn.Equals("3") Then
                    '事業分類別課税売上計算
                    vr030CalcData2 = bizLogic.JigyoBunruiCalc2(Me.UserContext, shohizeiDenpyoKekkaInfo)
                    '経過措置版の場合、選択画面起動
                    vr030CalcData2 = Me.GetKekkaInfo2(strKazeiKbn, vr030CalcData2, strYoshikiKbn, fuhyoYoshikiKbn)
                    If vr030CalcData2 Is Nothing Then
                        Me.Close()
                        Return
                    End If
                ElseIf {"4", "5"}.Contains(strYoshikiKbn) Then
                    '事業分類別課税売上計算（10％）
                    vr030CalcData2 = bizLogic.JigyoBunruiCalc10Per(Me.UserContext, shohizeiDenpyoKekkaInfo)
                    '経過措置版の場合、選択画面起動
                    vr030CalcData2 = Me.GetKekkaInfo2(strKazeiKbn, vr030CalcData2, strYoshikiKbn, fuhyoYoshikiKbn)
                    If vr030CalcData2 Is Nothing Then
                        Me.Close()
                        Return
                    End If
                ElseIf "6".Contains(strYoshikiKbn) Then
                    '事業分類別課税売上計算（VR051）
                    Dim vr051ShinkokushoControlData As CZaiDivideJigyoBunruiCalcVR051Data = _
                                                        bizLogic.DivideJigyoBunruiCalcControlVR051(Me.UserContext,  _
                                                        retCZaiDivideJudgementData,  _
                                                        errDenpyoIdxAry)
                    vr030CalcData2 = bizLogic.JigyoBunruiCalcVR051(Me.UserContext, shohizeiDenpyoKekkaInfo, vr051ShinkokushoControlData)
                    '二割特例あるかどうか
                    dtLoad = CType(InstanceUtil.ExcuteInstanceMethod(businessLogic, "GetShzTableIppan", New Object() {sysUserContext}), DataSet)
                    If Not NullReplace.NBool(dtLoad.Tables("T_ShzBase").Rows(0)("NiwaritokureiKbn")) Then
                        vr030CalcData2 = Me.GetKekkaInfo2(strKazeiKbn, vr030CalcData2, strYoshikiKbn, fuhyoYoshikiKbn)
                    End If
                    If (vr030CalcData2 Is Nothing) Then
                        Me.Close()
                        Return
                    End If
                End If

                '課税仕入控除額計算
                Dim shohizeiDivideVR051ControlData As CZaiDivideVR051CalcData = _
                                                    bizLogic.DivideVR051CalcControl(Me.UserContext,  _
                                                                                    retCZaiDivideJudgementData,  _
                                                                                    errDenpyoIdxAry)
                '消費税計算
                Dim shohizeiCalcInfo As ZaiShShohizeiCalcInfoData = bizLogic.ShohizeiCalc(Me.UserContext, _
                                                        shohizeiDenpyoKekkaInfo, _
                                                        vr030CalcData, _
                                                        vr030CalcData2, _
                                                        retCZaiDivideJudgementData, _
                                                        shohizeiDivideVR051ControlData, _
                                                        shikiFromKeisanKikanTsukiSu, _
                                                        shikiToKeisanKikanTsukiSu, _
                                                        True, _
                                                        iShinkokushoYoshiki, _
                                                        False)

            End If

            '消費税設定区分、申告書区分
            BasicInfoData.M_ZaiBasicInfo(0).ShohizeiShiwakeSanshutsuKbn = False
            ' The return type chosen in the options is written back. The computation flag just
            ' above is always stored as False. Both values reach the database only through Closing
            ' after OK.
            If Me.optShinkokushoKbn0.Checked Then
                BasicInfoData.M_ZaiBasicInfo(0).ShohizeishinnkokushoKbn = ShohizeishinnkokushoKbn.Kakutei
            ElseIf Me.optShinkokushoKbn1.Checked Then
                BasicInfoData.M_ZaiBasicInfo(0).ShohizeishinnkokushoKbn = ShohizeishinnkokushoKbn.Chukan
            ElseIf Me.optShinkokushoKbn2.Checked Then
                BasicInfoData.M_ZaiBasicInfo(0).ShohizeishinnkokushoKbn = ShohizeishinnkokushoKbn.ShuseiKakutei
            ElseIf Me.optShinkokushoKbn3.Checked Then
                BasicInfoData.M_ZaiBasicInfo(0).ShohizeishinnkokushoKbn = ShohizeishinnkokushoKbn.ShuseiChukan
            End If



            Dim _Ssid As String = Me.UserContext.SubSystemID
            Dim _Ssv As Integer = Me.UserContext.SubSystemVersion
            ' Me.UserContext itself is now replaced by the "Shz" context. The owner fields are
            ' restored from values captured before the switch. The opened input form and the later
            ' Closing save both use this context.
            Me.UserContext = (New FwkKomonsakiUtilLogicGW).GetSubSystemUserContext(Me.UserContext, Me.UserContext.Komonsaki.NaibuID, "Shz")
            Me.UserContext.OwnerSubSystemID = _Ssid
            Me.UserContext.OwnerSubSystemVersion = _Ssv

            Dim dt As New GeneralDataHolder
            ' Parameter handed to every input form opened below: a list holding the single string
            ' "0".
            dt.GeneralData = New ArrayList(New String() {"0"})

            Me.CloseProgress()

            '処理入力へ
            If strYoshikiKbn.Equals("0") Then
                If Me.UserContext.Komonsaki.Kubun = 0 Then
                    If strKazeiKbn.Equals(KaniKazeiKbn) Then
                        FormController.Instance().Open("frmShzKaniInputHojin", Me, dt)
                    Else
                        FormController.Instance().Open("frmShzHonsokuInputHojin", Me, dt)
                    End If
                Else
                    If strKazeiKbn.Equals(KaniKazeiKbn) Then
                        FormController.Instance().Open("frmShzKaniInput", Me, dt)
                    Else
                        FormController.Instance().Open("frmShzHonsokuInput", Me, dt)
                    End If
                End If
            ElseIf strYoshikiKbn.Equals("1") Then
                If strKazeiKbn.Equals(KaniKazeiKbn) Then
                    If Me.UserContext.Komonsaki.Kubun = 0 Then
                        FormController.Instance().Open("frmShz8PerKaniInputHojin", Me, dt)
                    Else
                        FormController.Instance().Open("frmShz8PerKaniInput", Me, dt)
                    End If
                Else
                    If Me.UserContext.Komonsaki.Kubun = 0 Then
                        FormController.Instance().Open("frmShz8PerHonsokuInputHojin", Me, dt)
                    Else
                        FormController.Instance().Open("frmShz8PerHonsokuInput", Me, dt)
                    End If
                End If
            ElseIf strYoshikiKbn.Equals("2") Then
                If strKazeiKbn.Equals(KaniKazeiKbn) Then
                    If Me.UserContext.Komonsaki.Kubun = 0 Then
                        FormController.Instance().Open("frmShz6ShuKaniInputHojin", Me, dt)
                    Else
                        FormController.Instance().Open("frmShz6ShuKaniInput", Me, dt)
                    End If
                Else
                    If Me.UserContext.Komonsaki.Kubun = 0 Then
                        ' Style "2" for non-simplified taxpayers reuses the same 8Per Honsoku
                        ' forms as style "1".
                        FormController.Instance().Open("frmShz8PerHonsokuInputHojin", Me, dt)
                    Else
                        FormController.Instance().Open("frmShz8PerHonsokuInput", Me, dt)
                    End If
                End If
            ElseIf strYoshikiKbn.Equals("3") Then
                If strKazeiKbn.Equals(KaniKazeiKbn) Then
                    If Me.UserContext.Komonsaki.Kubun = 0 Then
                        FormController.Instance().Open("frmShzV272KaniInputHojin", Me, dt)
                    Else
                        FormController.Instance().Open("frmShzV272KaniInput", Me, dt)
                    End If
                Else
                    If Me.UserContext.Komonsaki.Kubun = 0 Then
                        FormController.Instance().Open("frmShzV272HonsokuInputHojin", Me, dt)
                    Else
                        FormController.Instance().Open("frmShzV272HonsokuInput", Me, dt)
                    End If
                End If
            ElseIf strYoshikiKbn.Equals("4") Then
                If strKazeiKbn.Equals(KaniKazeiKbn) Then
                    If Me.UserContext.Komonsaki.Kubun = 0 Then
                        FormController.Instance().Open("frmShz10PerKaniInputHojin", Me, dt)
                    Else
                        FormController.Instance().Open("frmShz10PerKaniInput", Me, dt)
                    End If
                Else
                    If Me.UserContext.Komonsaki.Kubun = 0 Then
                        FormController.Instance().Open("frmShz10PerHonsokuInputHojin", Me, dt)
                    Else
                        FormController.Instance().Open("frmShz10PerHonsokuInput", Me, dt)
                    End If
                End If
            Else
                ' Every other code goes through GetShohizeiInputFormClassName, which maps only "5"
                ' and "6".
                Dim shohizeiInputFormClassName As String = GetShohizeiInputFormClassName(MyBase.UserContext.Komonsaki.Kubun, strKazeiKbn, strYoshikiKbn)
                FormController.Instance.Open(shohizeiInputFormClassName, Me, dt)
            End If

            'OK
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.IsSilentClose = True

            Me.Close()

        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("ＯＫボタン押下時に例外が発生しました。", ex)
        Finally
            Me.CloseProgress()

        End Try
    End Sub
#End Region

#Region "キャンセルボタン押下時"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            'キャンセル
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "画面へセット"
    ''' <summary>
    ''' 画面へセット
    ''' </summary>
    Private Sub SetData()

        '消費税仕訳伝票算出区分
        If Not Me.BasicInfoData.M_ZaiBasicInfo(0).ShohizeiShiwakeSanshutsuKbn Then
            ' Setting Checked raises the shared CheckedChanged handler, which disables the period
            ' panel for False and enables it for True.
            Me.optShohizeiShiwakeSanshutsuKbn1.Checked = True
        Else
            Me.optShohizeiShiwakeSanshutsuKbn0.Checked = True
        End If

        '申告書区分
        Select Case Me.BasicInfoData.M_ZaiBasicInfo(0).ShohizeishinnkokushoKbn
            ' A value outside these four members leaves every option unchecked. btnOK_Click would
            ' then use code 1 and write no return type back.
            Case ShohizeishinnkokushoKbn.Kakutei  '確定申告書 = 0
                Me.optShinkokushoKbn0.Checked = True
            Case ShohizeishinnkokushoKbn.Chukan  '中間申告書 = 1
                Me.optShinkokushoKbn1.Checked = True
            Case ShohizeishinnkokushoKbn.ShuseiKakutei  '修正確定申告書 = 2
                Me.optShinkokushoKbn2.Checked = True
            Case ShohizeishinnkokushoKbn.ShuseiChukan  '修正中間申告書 = 3
                Me.optShinkokushoKbn3.Checked = True
        End Select

    End Sub
#End Region

#Region "エラー伝票を取得"
    ''' <summary>
    ''' エラー伝票を取得
    ''' </summary>
    ''' <param name="cErrorListData">消費税エラーリスト一覧明細(CZaiShohizeiErrorListOutputMeisaiData)</param>
    ''' <returns>エラー伝票</returns>
    Private Function GetErrDenpyo(ByVal cErrorListData As CZaiShohizeiErrorListOutputMeisaiData) As Integer()

        ' Starts as an empty array so that no error rows returns empty rather than Nothing.
        ' Nothing is reserved for a cancelled error list.
        Dim errDenpyoIdxAry As Integer() = {}
        Dim cErrorListRows As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow()

        ' Only rows with GyoKbn = 1 count as error slips. The popup still receives the full data
        ' set.
        cErrorListRows = CType(cErrorListData.C_ZaiShohizeiErrorListOutputMeisai.Select(String.Format("GyoKbn = {0}", 1)), _
                                CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())

        ' Progress is closed for the popup and reopened only after OK.
        If cErrorListRows.Length > 0 Then
            'プログレスを閉じる
            Me.CloseProgress()
            '消費税仕訳エラー一覧ポップアップ
            Using popup As New frmZaiShShohizeiErrorList
                popup.ShohizeiErrorListOutputMeisai = cErrorListData
                If (FormController.Instance.ShowDialog(popup, Me) = Windows.Forms.DialogResult.OK) Then
                    'プログレスを開く
                    Me.ShowProgress()
                    '伝票マスタの参照対象とする伝票
                    Dim slips As New ArrayList
                    Dim recordCnt As Integer = 0
                    '伝票重複チェック
                    For i As Integer = 0 To cErrorListRows.Length - 1
                        ' Keeps each serial number once, in first-seen order; for example, serials
                        ' 7, 7, 9 give {7, 9}. The double negative reads as "not yet in the list".
                        If Not slips.IndexOf(cErrorListRows(i).ShiwakeSerialNumber) <> -1 Then
                            slips.Add(cErrorListRows(i).ShiwakeSerialNumber)
                        End If
                    Next i
                    ' ToArray with the Integer type turns the ArrayList into Integer() for the
                    ' totalling call.
                    errDenpyoIdxAry = CType(slips.ToArray(GetType(Integer)), Integer())
                Else
                    'キャンセルなら1行前に戻る　⇒　フローからの戻りが必要
                    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                    Return Nothing
                End If
            End Using
        End If

        '伝票マスタの参照対象とする伝票
        Return errDenpyoIdxAry
    End Function
#End Region

#Region "事業分類別集計結果"
    ''' <summary>
    ''' 事業分類別集計結果
    ''' </summary>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <returns>事業分類別集計結果</returns>
    Private Function GetKekkaInfo(ByVal kazeiKbn As String, _
                                  ByVal jigyoBunruiCalcKekkaInfo As CZaiJigyoBunruiCalcKekkaInfoData, _
                                  ByVal shinkokushoYoshikiKbn As String, _
                                  ByVal fuhyoYoshikiKbn As String _
                                  ) As CZaiJigyoBunruiCalcKekkaInfoData

        ' Only simplified taxpayers see a popup; others get the input back unchanged. Style "0"
        ' edits a new set holding just the ZeiritsuKbn "2" row, and style "1" edits the original.
        ' Cancel returns Nothing.
        If (kazeiKbn.Equals(KaniKazeiKbn)) Then
            If shinkokushoYoshikiKbn.Equals("0") Then
                Using popup As New frmZaiShZeigakuInput
                    Dim jigyoBunruiCalcKekkaInfo2 As New CZaiJigyoBunruiCalcKekkaInfoData
                    Dim selectViewRow As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow = jigyoBunruiCalcKekkaInfo.C_ZaiJigyoBunruiCalcKekkaInfo.FindByJimushoIDNaibuIDZeiritsuKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, "2")
                    jigyoBunruiCalcKekkaInfo2.C_ZaiJigyoBunruiCalcKekkaInfo.ImportRow(selectViewRow)
                    popup.KazeiKikankeiInfo = jigyoBunruiCalcKekkaInfo2
                    'プログレスを閉じる
                    Me.CloseProgress()
                    If (FormController.Instance.ShowDialog(popup, Me) = Windows.Forms.DialogResult.OK) Then
                        'プログレスを開く
                        Me.ShowProgress()
                        ' Merge writes the edited row back into the original set, matched on its
                        ' key columns.
                        CType(jigyoBunruiCalcKekkaInfo, System.Data.DataSet).Merge(CType(popup.KazeiKikankeiInfo, System.Data.DataSet))
                    Else
                        'キャンセルなら1行前に戻る　⇒　フローからの戻りが必要
                        Return Nothing
                    End If
                End Using
            ElseIf shinkokushoYoshikiKbn.Equals("1") Then
                Using popup As New frmZaiSh8PerMinashiSelect
                    popup.KazeiKikankeiInfo = jigyoBunruiCalcKekkaInfo
                    'プログレスを閉じる
                    Me.CloseProgress()
                    If FormController.Instance.ShowDialog(popup, Me) = Windows.Forms.DialogResult.OK Then
                        'プログレスを開く
                        Me.ShowProgress()
                        ' The popup's returned object replaces the original reference.
                        jigyoBunruiCalcKekkaInfo = popup.KazeiKikankeiInfo
                    Else
                        'キャンセルなら1行前に戻る　⇒　フローからの戻りが必要
                        Return Nothing
                    End If
                End Using
            End If
        End If

        Return jigyoBunruiCalcKekkaInfo
    End Function
#End Region
#Region "事業分類別集計結果2"
    ''' <summary>
    ''' 事業分類別集計結果2
    ''' </summary>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <returns>事業分類別集計結果2</returns>
    Private Function GetKekkaInfo2(ByVal kazeiKbn As String, _
                                  ByVal jigyoBunruiCalcKekkaInfo2 As CZaiJigyoBunruiCalcKekkaInfo2Data, _
                                  ByVal shinkokushoYoshikiKbn As String, _
                                  ByVal fuhyoYoshikiKbn As String _
                                  ) As CZaiJigyoBunruiCalcKekkaInfo2Data

        ' For simplified taxpayers every style that uses this data type shows the sixth-kind
        ' popup. Others get the data back unchanged, and cancel returns Nothing.
        If (kazeiKbn.Equals(KaniKazeiKbn)) Then
            Using popup As New frmZaiSh6ShuMinashiSelect
                popup.KazeiKikankeiInfo = jigyoBunruiCalcKekkaInfo2
                'プログレスを閉じる
                Me.CloseProgress()
                If FormController.Instance.ShowDialog(popup, Me) = Windows.Forms.DialogResult.OK Then
                    'プログレスを開く
                    Me.ShowProgress()
                    jigyoBunruiCalcKekkaInfo2 = popup.KazeiKikankeiInfo
                Else
                    'キャンセルなら1行前に戻る　⇒　フローからの戻りが必要
                    Return Nothing
                End If
            End Using
        End If

        Return jigyoBunruiCalcKekkaInfo2
    End Function
#End Region

#Region "計算期間の入力チェック"
    ''' <summary>
    ''' 計算期間の入力チェック
    ''' </summary>
    ''' <returns> True:エラー無し False:エラー有り</returns>
    Private Function IsValidShKikanShitei() As Boolean

        Dim _Biz As New ZaiFwTsukisuCalcLogicGW

        ' Each failure closes progress, marks the editor, shows a message and focuses it. An
        ' editor that passes has its error cleared, so an earlier mark does not linger.
        If (Me.uclFromCalcKikan.Value Is Nothing) Then
            Me.CloseProgress()
            Me.uclFromCalcKikan.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclFromCalcKikan.Focus()
            Return False
        End If
        Me.uclFromCalcKikan.ClearError()

        If (Me.uclToCalcKikan.Value Is Nothing) Then
            Me.CloseProgress()
            Me.uclToCalcKikan.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclToCalcKikan.Focus()
            Return False
        Else
            ' Compares the month counts returned by GetTsukisu. For example, From 6 and To 3 fails
            ' with Zai_Err_JiOver, while equal months pass.
            If (Me.uclToCalcKikan.GetTsukisu < Me.uclFromCalcKikan.GetTsukisu) Then
                Me.CloseProgress()
                Me.uclToCalcKikan.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
                Me.uclToCalcKikan.Focus()
                Return False
            End If
        End If
        Me.uclToCalcKikan.ClearError()

        Return True
    End Function
#End Region

#Region "プログレス"
#Region "プログレス表示"
    ''' <summary>
    ''' プログレスの表示
    ''' </summary>
    Private Sub ShowProgress()
        ' Builds a new dialog on every call and shows it with this form as owner.
        Me.myProgress = New JalnorexProgressDialog
        Me.myProgress.Title = "処理中....."
        Me.myProgress.Message = "ただいま処理中です。" & ControlChars.NewLine & "しばらくお待ちください。"
        Me.myProgress.TextVisible = True
        Me.myProgress.UseTimer = True
        Me.myProgress.Maximum = 100
        Me.myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        Me.myProgress.Show(Me)
    End Sub
#End Region '"プログレス表示"

#Region "プログレスを閉じる"
    ''' <summary>
    ''' プログレスを閉じる
    ''' </summary>
    Private Sub CloseProgress()
        'プログレスを閉じる
        If (Not Me.myProgress Is Nothing) Then
            ' Clearing the field makes later calls harmless.
            Me.myProgress.Close()
            Me.myProgress = Nothing
        End If
    End Sub
#End Region '"プログレスを閉じる"
#End Region 'プログレス

#Region "経過措置有チェック"
    ''' <summary>
    ''' Both is produced only when CheckKeikaSochi finds both cases. None is the result for
    ''' non-simplified taxpayers and for dates outside the window.
    ''' </summary>
    Private Enum KeikaSochiResult
        None
        Dai4Shu5Shu
        Dai5Shu6Shu
        Both
    End Enum
    ''' <summary>経過措置設定チェック</summary>
    ''' <returns>該当する経過措置の区分</returns>
    ''' <remarks>登録チェック区分がTrueで売上登録があると 経過措置×</remarks>
    Private Function CheckKeikaSochi(ByVal komonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
                                     ByVal fromDate As Date, _
                                     ByVal totalShohizeiDenpyoKeKKaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                                     ByVal dai4Shu5ShuMinashiShiireCheckExecKbn As Boolean, _
                                     ByVal dai5Shu6ShuMinashiShiireCheckExecKbn As Boolean _
                                     ) As frmZaiShKikanShitei.KeikaSochiResult
        ' Applies only to simplified taxpayers whose period start falls inside a fixed one-year
        ' window. Each check runs only when its switch is on. With JigyobunruiKbn set, slip rows
        ' with the listed KazeiKbn codes decide; without it, the business-kind flags decide. For
        ' example, both switches on, JigyobunruiKbn off, and JigyoKbn4 plus JigyoKbn6 set gives
        ' Both.
        Dim delegatedKeiKasochi As frmZaiShKikanShitei.KeikaSochiResult = frmZaiShKikanShitei.KeikaSochiResult.None
        If (komonsakiInfo.KazeiKbn.Equals(KaniKazeiKbn)) Then
            If (New DateTime(2015, 4, 1) <= fromDate) AndAlso _
                (fromDate <= New DateTime(2016, 3, 31)) Then
                If dai4Shu5ShuMinashiShiireCheckExecKbn Then
                    If (komonsakiInfo.JigyobunruiKbn AndAlso _
                        0 < NullReplace.NInt(totalShohizeiDenpyoKeKKaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute( _
                        "COUNT(KazeiKbn)", _
                        "KazeiKbn IN (14,15,24,25)" _
                        ))) _
                    OrElse _
                        (Not komonsakiInfo.JigyobunruiKbn AndAlso (komonsakiInfo.JigyoKbn4 OrElse komonsakiInfo.JigyoKbn5)) Then
                        delegatedKeiKasochi = frmZaiShKikanShitei.KeikaSochiResult.Dai4Shu5Shu
                    End If
                End If
                If dai5Shu6ShuMinashiShiireCheckExecKbn Then
                    If (komonsakiInfo.JigyobunruiKbn AndAlso _
                        0 < NullReplace.NInt(totalShohizeiDenpyoKeKKaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute( _
                        "COUNT(KazeiKbn)", _
                        "KazeiKbn IN (15,16,25,26)" _
                        ))) _
                    OrElse _
                        (Not komonsakiInfo.JigyobunruiKbn AndAlso (komonsakiInfo.JigyoKbn5 OrElse komonsakiInfo.JigyoKbn6)) Then
                        ' A hit after a Dai4Shu5Shu result upgrades it to Both.
                        If delegatedKeiKasochi = frmZaiShKikanShitei.KeikaSochiResult.Dai4Shu5Shu Then
                            delegatedKeiKasochi = frmZaiShKikanShitei.KeikaSochiResult.Both
                        Else
                            delegatedKeiKasochi = frmZaiShKikanShitei.KeikaSochiResult.Dai5Shu6Shu
                        End If
                    End If
                End If
            End If
        End If
        Return delegatedKeiKasochi
    End Function
#End Region

#Region "申告書様式"
    Private Enum ShohizeishinnkokushoKbn
        Kakutei = 0
        Chukan = 1
        ShuseiKakutei = 2
        ShuseiChukan = 3
    End Enum
#End Region

#Region "簡易課税・中間申告の第6種事業チェック"
    '事業年度が2015/4/1をまたぐ簡易課税の中間申告で、第6種事業があるかチェックする
    Private Function CheckKaniChukanDai6Shu(ByVal komonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
                                     ByVal fromDate As Date, _
                                     ByVal shinkokushoKbn As Integer, _
                                     ByVal totalShohizeiDenpyoKeKKaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData _
                                     ) As Boolean
        '簡易課税で、申告書区分が中間申告の場合
        If komonsakiInfo.KazeiKbn.Equals("1") Then
            ' Codes 2 and 4 are the interim return types as encoded in btnOK_Click: Chukan and
            ' ShuseiChukan.
            If (shinkokushoKbn = 2) OrElse (shinkokushoKbn = 4) Then
                '事業年度が2015/3/31と2015/4/1をまたぐ場合
                If (UserContext.Komonsaki.FromJigyoNendo < New DateTime(2015, 4, 1)) AndAlso (UserContext.Komonsaki.ToJigyoNendo > New DateTime(2015, 3, 31)) Then
                    ' With JigyobunruiKbn set, any slip row with KazeiKbn 16 or 26 returns True.
                    ' Without it, the JigyoKbn6 flag alone decides.
                    If komonsakiInfo.JigyobunruiKbn Then
                        Dim valCount As Integer = NullReplace.NInt(totalShohizeiDenpyoKeKKaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("COUNT(KazeiKbn)", "KazeiKbn IN (16,26)"))
                        If valCount > 0 Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        If komonsakiInfo.JigyoKbn6 Then
                            Return True
                        Else
                            Return False
                        End If
                    End If
                End If
            End If
        End If
        Return False
    End Function
#End Region

#Region "様式毎のフォームクラス名称の取得"
    ''' <summary>
    ''' 様式毎のフォームクラス名称の取得
    ''' </summary>
    ''' <param name="hojinKojinKubun">法人個人区分</param>
    ''' <param name="kazeiKubun">課税区分</param>
    ''' <param name="shinokokushoYoshikiKubun">申告書様式区分</param>
    ''' <returns>フォームクラス名称</returns>
    ''' <remarks>AmountCtrlLogic:210 指定相待機画面に対応する処理入力画面対応表より移植</remarks>
    Private Function GetShohizeiInputFormClassName(ByVal hojinKojinKubun As Integer, ByVal kazeiKubun As String, ByVal shinokokushoYoshikiKubun As String) As String
        ' Kubun 0 appends "Hojin" to the name. For example, Kubun 1, simplified tax and code "6"
        ' give "frmShzVR051KaniInput".
        Dim hojinIdent As String = If(hojinKojinKubun = 0, "Hojin", String.Empty)
        Dim formClassNameDic As New Dictionary(Of String, String)

        If "5".Contains(shinokokushoYoshikiKubun) Then
            If (ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(kazeiKubun)) Then
                formClassNameDic.Add("5", "frmShzVR030KaniInput" & hojinIdent)
            Else
                formClassNameDic.Add("5", "frmShzVR030HonsokuInput" & hojinIdent)
            End If
        ElseIf "6".Contains(shinokokushoYoshikiKubun) Then
            If (ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(kazeiKubun)) Then
                formClassNameDic.Add("6", "frmShzVR051KaniInput" & hojinIdent)
            Else
                formClassNameDic.Add("6", "frmShzVR051HonsokuInput" & hojinIdent)
            End If
        End If

        ' The dictionary holds at most one entry. Any code it does not contain yields an empty
        ' string.
        Dim shohizeiInputFormClassName As String = If(formClassNameDic.Keys.Contains(shinokokushoYoshikiKubun), formClassNameDic(shinokokushoYoshikiKubun), String.Empty)
        Return shohizeiInputFormClassName
    End Function
#End Region

End Class
