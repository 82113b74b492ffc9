' Windows form that collects a period kind, a from/to month range and a settlement option, and on
' F9 builds and prints a consumption tax report split by the sub-periods the tax service returns.
' Load fetches the client, month, basic, early refund and invoice data once into fields, and the
' F9 handler reads those fields later. F9 first validates the range, then checks tax settings and
' the invoice date, and lets the user accept error slips through a dialog. It then totals slips
' for the whole range and for each sub-period, folds the sub-period results that have data into
' one summary result and hands that to the report engine. SF2 and SF3 page the month guide only
' while a month field has focus.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway

Partial Public Class frmZaiShJigyokubunbetsuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"

    ''' <summary>
    ''' Labels put on the SF2 and SF3 keys only while one of the two month fields has focus; the
    ''' Leave handlers blank them again.
    ''' </summary>
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"

#End Region

#Region "クラス変数"

    ''' <summary>全社データ</summary>
    Private m_KomonsakiInfo As CmmKomonsakiInfoData
    ''' <summary>月数基本情報格納用</summary>
    Private m_tsukiInfo As CZaiTsukisuData
    ''' <summary>財務分野基本情報格納用</summary>
    Private m_ZaiBasicInfo As ZaiBasicInfoData
    ''' <summary>
    ''' Filled once on load. F9 uses these settings instead of the basic info only when this object
    ''' is not Nothing and its M_CmmKomonsakiEarlyShohizeiInfo table has rows; the existing comments
    ''' call that case the early refund menu.
    ''' </summary>
    Private m_KomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData
    ''' <summary>
    ''' Backing field of CmmKomonsakiInvoiceInfo. F9 reads the first row's RegistrationDate as the
    ''' last invoice CSV output date, once through the property and once through this field
    ''' directly.
    ''' </summary>
    Private m_CmmKomonsakiInvoiceInfo As CmmKomonsakiInvoiceInfoData

#End Region

#Region "私有プロパティ"

    ''' <summary>
    ''' 出力区分を取得するプロパティ
    ''' </summary>
    ''' <returns>出力区分</returns>
    Private ReadOnly Property KiKbn() As ZaiFwConst.KiKbn
        Get
            ' Maps the checked output option to the period kind used by the month controls, the
            ' month table lookup and every service call. With neither option checked, the enum's
            ' default value is returned.
            If optOutputKbn0.Checked Then
                Return ZaiFwConst.KiKbn.Toki
            ElseIf optOutputKbn1.Checked Then
                Return ZaiFwConst.KiKbn.Yokuki
            End If
            Return Nothing

        End Get
    End Property

    ''' <summary>
    ''' 指定した月度を取得
    ''' </summary>
    Private ReadOnly Property FromTsuki() As Integer
        Get
            ' Month value read from the control's DBValue. F9 uses it to find the row in the month
            ' table and passes it to the validation and tax service calls.
            Return NullReplace.NInt(uclFromOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary>
    ''' 指定した月度を取得
    ''' </summary>
    Private ReadOnly Property ToTsuki() As Integer
        Get
            Return NullReplace.NInt(uclToOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary>起期からの期間を取得(FROM側)</summary>
    Private ReadOnly Property FromTsukisu() As Integer
        Get
            ' Unlike FromTsuki, this comes from the control's GetTsukisu. IsValidForm compares
            ' these counts, not the month values, to reject a reversed range.
            Return uclFromOutputMonth.GetTsukisu()
        End Get
    End Property

    ''' <summary>起期からの期間を取得(TO側)</summary>
    Private ReadOnly Property ToTsukisu() As Integer
        Get
            Return uclToOutputMonth.GetTsukisu()
        End Get
    End Property

    ''' <summary>インボイス情報</summary>
    Private Property CmmKomonsakiInvoiceInfo As CmmKomonsakiInvoiceInfoData
        Get
            Return m_CmmKomonsakiInvoiceInfo
        End Get
        Set(value As CmmKomonsakiInvoiceInfoData)
            m_CmmKomonsakiInvoiceInfo = value
        End Set
    End Property

#End Region

#Region "Form Events"

    ''' <summary>
    ''' フォームロード時
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント</param>
    Private Sub frmZaiShJigyokubunbetsuOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Loads all the reference data the F9 handler depends on. If any call throws, the error is
        ' shown and the form closes instead of staying open with unset fields.
        Try
            m_KomonsakiInfo = New ZaiFwKomonsakiInfoLogicGW().GetKomonsakiInfoData(UserContext)
            m_tsukiInfo = New ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(UserContext, 1)
            m_ZaiBasicInfo = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(UserContext)
            m_KomonsakiEarlyShohizeiInfo = New ZaiFwKomonsakiEarlyShohizeiInfoLogicGW().GetKomonsakiEarlyShohizeiInfoData(UserContext)
            CmmKomonsakiInvoiceInfo = New ZaiFwKomonsakiInvoiceInfoLogicGW().GetKomonsakiInvoiceInfoData(UserContext)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try
    End Sub

#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' 出力区分選択で出力月の範囲を再設定する
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント</param>
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' CheckedChanged fires for both the button being cleared and the one being set, so
            ' only the newly checked button goes on and the range is reset once.
            If CType(sender, JalnorexRadioButton).Checked = False Then Return

            '月の範囲を設定
            uclFromOutputMonth.KiKbn = KiKbn
            ' Both month controls get the same period kind, so the from and to values are picked
            ' within one period.
            uclToOutputMonth.KiKbn = KiKbn
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（自）にフォーカスが移った時
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント</param>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        Try
            ' SF2 and SF3 are enabled only while a month field has focus. The SF2 and SF3 key
            ' handlers also check that the active control is a month editor before paging.
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（自）からフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント</param>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        Try
            ' Clearing the keys on Leave keeps the guide paging keys disabled for every other
            ' control.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出月月（自）でガイドが選択されたとき
    ''' </summary>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' After a month is picked from the guide, focus moves forward to the next tab stop,
            ' wrapping past the last control.
            SelectNextControl(uclFromOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（至）にフォーカスが移った時
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント</param>
    Private Sub uclToOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
        Try
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（至）からフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント</param>
    Private Sub uclToOutputMonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
        Try
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（至）からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            '至に入力が無い場合、自と同じ値を設定
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso
               uclToOutputMonth.Value Is Nothing Then
                ' Leaving the to field forward while it is empty copies the from month, so a
                ' single-month range needs only one entry. Backward exits leave the field empty
                ' for IsValidForm to report.
                uclToOutputMonth.Value = uclFromOutputMonth.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出月月（至）でガイドが選択されたとき
    ''' </summary>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            ' Same forward move as the from field after a guide pick.
            SelectNextControl(uclToOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "FKeyDownイベント"

    ''' <summary>
    ''' F9:出力開始
    ''' </summary>
    Private Sub frmZaiShJigyokubunbetsuOutput_F9KeyDown() Handles Me.F9KeyDown
        ' Validate runs the controls' own validation first. IsValidForm then checks the month
        ' range and, on success, leaves the progress display open; it is closed before the
        ' CheckDai6Shu step or in Finally.
        Try
            '入力チェック
            If Not Me.Validate OrElse
               Not IsValidForm() Then Exit Sub

            ' Start of the from month's period and end of the to month's period, looked up in the
            ' month table by month and period kind. Only the first matching row is used, and a
            ' missing row throws an index error that the outer handler reports.
            Dim lngKiKansaFrom As Date
            Dim lngKiKansaTo As Date
            '起期と終期を取得
            lngKiKansaFrom = CType(m_tsukiInfo.C_ZaiTsukisu.Select(
                                         String.Format("Tsuki = {0} AND KiKbn = {1}",
                                                       FromTsuki,
                                                       CInt(KiKbn))), CZaiTsukisuData.C_ZaiTsukisuRow())(0).KikanFrom
            lngKiKansaTo = CType(m_tsukiInfo.C_ZaiTsukisu.Select(
                                       String.Format("Tsuki = {0} AND KiKbn = {1}",
                                                      ToTsuki,
                                                      CInt(KiKbn))), CZaiTsukisuData.C_ZaiTsukisuRow())(0).KikanTo

            ' Tax settings for the client's starting business year, built from the client, basic
            ' and early refund data. Below they are read only when the early refund table has
            ' rows.
            Dim ZaiFwShohizeiSetting As ZaiShohizeiSetting = New ZaiShohizeiSetting(m_KomonsakiInfo, m_ZaiBasicInfo, m_KomonsakiEarlyShohizeiInfo)
            Dim lShohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = ZaiFwShohizeiSetting.GetShohizeiSetting(UserContext.Komonsaki.FromJigyoNendo)

            ' Every check in this block applies only when the selected range ends on or after the
            ' cutoff date written in the code.
            If lngKiKansaTo >= #10/1/2023# Then
                ' Calculation method codes 0, 1 and 3, combined with DirectDebitKbn "2", require
                ' NenIkkatsuKeisanType to be set. Otherwise an error message is shown and output
                ' stops.
                Dim ketType As New List(Of String) From {"0",
                                                         "1",
                                                         "3"}

                If ketType.Contains(m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    If m_ZaiBasicInfo.M_ZaiBasicInfo(0).DirectDebitKbn = "2" Then
                        If Not m_ZaiBasicInfo.M_ZaiBasicInfo(0).NenIkkatsuKeisanType Then
                            UIUtil.ShowMessage2(UserContext, "Zai_err_ShNenIkkatsuWirimodoshiTsumiage", "", "", "", "", "", "")
                            Exit Sub
                        End If
                    End If
                End If
                ' The same rule is checked again against the early refund settings, so a failure
                ' in either source blocks output.
                If m_KomonsakiEarlyShohizeiInfo IsNot Nothing AndAlso
                    m_KomonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Count <> 0 Then
                    If ketType.Contains(lShohizeiInfo.ShohizeiCalcMethodKbn) Then
                        If lShohizeiInfo.DirectDebitKbn = "2" Then
                            If Not lShohizeiInfo.NenIkkatsuKeisanType Then
                                UIUtil.ShowMessage2(UserContext, "Zai_err_ShNenIkkatsuWirimodoshiTsumiage", "", "", "", "", "", "")
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If


            'インボイスCSVの最終出力日を取得する
            Dim lngKessankiOutputDate As Date
            ' With no invoice rows the date keeps the Date default value, and comparing it with
            ' Nothing below tests for exactly that.
            If CmmKomonsakiInvoiceInfo.M_CmmKomonsakiInvoiceInfo.Count <> 0 Then
                lngKessankiOutputDate = m_CmmKomonsakiInvoiceInfo.M_CmmKomonsakiInvoiceInfo(0).RegistrationDate
            End If

            Dim isError As Boolean = False
            ' Picks the ranges that need the method check. A range that straddles the cutoff with
            ' the invoice date after the cutoff is checked. Any other range starting before the
            ' cutoff, or on or after the invoice date, skips to cont. For example, a range
            ' starting one month after the cutoff, with the invoice date six months after it, hits
            ' neither skip condition and is checked.
            If lngKessankiOutputDate <> Nothing Then
                If lngKiKansaFrom < #10/1/2023# _
                AndAlso lngKiKansaTo >= #10/1/2023# _
                AndAlso #10/1/2023# < lngKessankiOutputDate Then
                    '続行
                ElseIf #10/1/2023# > lngKiKansaFrom OrElse lngKiKansaFrom >= lngKessankiOutputDate Then
                    GoTo cont
                End If

                '早期還付メニュー存在チェック
                If m_KomonsakiEarlyShohizeiInfo IsNot Nothing AndAlso m_KomonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Count <> 0 Then
                    '早期還付メニューあり
                    If lShohizeiInfo.ShohizeiCalcMethodKbn = "0" OrElse
                            lShohizeiInfo.ShohizeiCalcMethodKbn = "1" Then
                        isError = True
                    End If
                Else
                    '早期還付メニューなし
                    If m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "0" OrElse
                            m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "1" Then
                        isError = True
                    End If
                End If
            End If
' Both branches above end here. With no invoice date at all, a range ending on or after the cutoff
' is checked against the basic info method only, even when early refund settings exist.
cont:
            'インボイスCSV最終出力日なし,
            If #10/1/2023# <= lngKiKansaTo AndAlso lngKessankiOutputDate = Nothing Then
                If m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "0" OrElse
                        m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "1" Then
                    isError = True
                End If
            End If

            ' Answering No cancels output; any other answer continues.
            If isError Then
                If UIUtil.ShowMessage2(UserContext, "Zai_con_ShTsumiageFutekiyo", "", "", "", "", "", "") = MessageDialogResult2.No Then
                    Exit Sub
                End If
            End If

            Dim cSvc = New ZaiShShohizeiCalcLogicGW()
            'エラーを確認
            Dim cErrorListData As CZaiShohizeiErrorListOutputMeisaiData
            ' Asks the tax service for slips with tax errors in the selected range for the current
            ' period kind.
            cErrorListData = cSvc.CheckShohizeiError(UserContext, KiKbn, FromTsuki, ToTsuki, False)
            ' GetErrDenpyo may show the error list dialog. A rejected dialog returns Nothing and
            ' sets DialogResult to Cancel, and either condition closes the form here.
            Dim aryErrDenpyo As Integer() = GetErrDenpyo(cErrorListData)

            If aryErrDenpyo Is Nothing OrElse DialogResult = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Exit Sub
            End If

            '決算含む含まないの情報
            Dim blnIsKessanShiwake As Boolean
            ' With neither settlement option checked, the flag stays False.
            If optKessanShiwake0.Checked = True Then
                blnIsKessanShiwake = True
            ElseIf optKessanShiwake1.Checked = True Then
                blnIsKessanShiwake = False
            End If
            '消費税伝票内訳集計情報取得
            Dim cCollateKokuzeiUchiwakeShukeiInfoData As CZaiShohizeiUchiwakeShukeiInfoData
            ' Whole-range totals, with the accepted error slip numbers and the settlement flag
            ' passed along. They feed CheckDai6Shu and form the base of the summary report.
            cCollateKokuzeiUchiwakeShukeiInfoData = cSvc.ShohizeiDenpyoUchiwakeShukei(UserContext, KiKbn, FromTsuki, ToTsuki, True, aryErrDenpyo, blnIsKessanShiwake, "0")
            '事業区分分かれ判定処理
            Dim cZaiDivideJudgementData As CZaiDivideJudgementData
            ' DivideJudgement returns sub-period rows, each with its own date range and KessanKbn,
            ' and each row is totalled separately below.
            cZaiDivideJudgementData = cSvc.DivideJudgement(UserContext, KiKbn, FromTsuki, ToTsuki)
            Dim cSyohizeiUchiwakeShukeiInfoDataList As New List(Of CZaiShohizeiUchiwakeShukeiInfoData)
            Dim cZaiDivideJudgementDataList As New List(Of CZaiDivideJudgementData.C_ZaiDivideJudgementRow)
            ' Both lists are filled in the same order, so index i in each refers to the same
            ' sub-period when report data is built. Zero rows leave both lists empty, and only the
            ' whole-range summary is produced.
            For i As Integer = 0 To cZaiDivideJudgementData.C_ZaiDivideJudgement.Count - 1
                cSyohizeiUchiwakeShukeiInfoDataList.Add(cSvc.ShohizeiDenpyoUchiwakeShukeiBase(UserContext, KiKbn, cZaiDivideJudgementData.C_ZaiDivideJudgement(i).DateFrom,
                                                                                              cZaiDivideJudgementData.C_ZaiDivideJudgement(i).DateTo,
                                                                                              cZaiDivideJudgementData.C_ZaiDivideJudgement(i).KessanKbn,
                                                                                              True,
                                                                                              "0",
                                                                                              False,
                                                                                              aryErrDenpyo))
                cZaiDivideJudgementDataList.Add(cZaiDivideJudgementData.C_ZaiDivideJudgement(i))
            Next

            ' Progress is closed before the message below can appear.
            CloseProgress()

            ' When CheckDai6Shu returns True for the from month and the whole-range totals, output
            ' is refused and the form closes.
            If ZaiShzUICommon.CheckDai6Shu(FromTsuki, KiKbn, m_KomonsakiInfo, m_tsukiInfo, cCollateKokuzeiUchiwakeShukeiInfoData) Then

                UIUtil.ShowMessage(UserContext, "Zai_Err_Dai6shuOutput", "", "", "", "", "", "")
                Me.Close()
                Exit Sub

            End If

            Dim nKessanShiwake As Integer

            If optKessanShiwake0.Checked = True Then
                nKessanShiwake = 1
            ElseIf optKessanShiwake1.Checked = True Then
                nKessanShiwake = 0
            End If

            Dim nOutputKbn As Integer

            ' The output option becomes an integer flag for CreateReportData: the first option
            ' gives 1 and the second gives 0.
            If optOutputKbn0.Checked = True Then
                nOutputKbn = 1
            ElseIf optOutputKbn1.Checked = True Then
                nOutputKbn = 0
            End If


            Dim cZaiShJigyokubunbetsuOutputResultDataList = New List(Of ZaiShJigyokubunbetsuOutputResultData)
            ' Builds one result per sub-period from the parallel lists. Results whose
            ' OutputDataFlg is False are dropped, so sub-periods without data never reach the
            ' summary.
            For i As Integer = 0 To cSyohizeiUchiwakeShukeiInfoDataList.Count - 1
                Dim cZaiShJigyokubunbetsuOutputResultData As ZaiShJigyokubunbetsuOutputResultData
                cZaiShJigyokubunbetsuOutputResultData = New ZaiShJigyokubunbetsuOutputCreateLogicGW().CreateReportData(UserContext, nOutputKbn, uclFromOutputMonth.GetTsukisu(), uclToOutputMonth.GetTsukisu(), cSyohizeiUchiwakeShukeiInfoDataList(i), cZaiDivideJudgementDataList(i), Nothing)
                If cZaiShJigyokubunbetsuOutputResultData.OutputDataFlg Then
                    cZaiShJigyokubunbetsuOutputResultDataList.Add(cZaiShJigyokubunbetsuOutputResultData)
                End If
            Next

            Dim cZaiShJigyokubunbetsuOutputResultData2 As ZaiShJigyokubunbetsuOutputResultData
            ' The summary call gets the whole-range totals and the filtered sub-period results in
            ' place of a single sub-period row. Its OutputDataFlg decides whether anything is
            ' printed.
            cZaiShJigyokubunbetsuOutputResultData2 = New ZaiShJigyokubunbetsuOutputCreateLogicGW().CreateReportData(UserContext, nOutputKbn, uclFromOutputMonth.GetTsukisu(), uclToOutputMonth.GetTsukisu(), cCollateKokuzeiUchiwakeShukeiInfoData, Nothing, cZaiShJigyokubunbetsuOutputResultDataList)
            ' When the summary has no data, a message is shown but the form stays open for another
            ' range.
            If cZaiShJigyokubunbetsuOutputResultData2.OutputDataFlg = False Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Exit Sub
            End If

            ' Only the summary result is registered under the edit key name, and printing is
            ' started through the base form.
            Dim cDatainfo As New PrintShijiDataInfo()
            cDatainfo.Add("ZaiShJigyokubunbetsuOutputEdit", Nothing, cZaiShJigyokubunbetsuOutputResultData2)
            ReportStartCallingAuto(cDatainfo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs on every exit path, including the early Exit Sub returns made while
            ' IsValidForm's progress display was still open.
            CloseProgress()
            'プロセスバー表示でアクティブコントロールが変わった時の表示不具合の対策
            If Me.ActiveControl IsNot Nothing Then
                Me.ActiveControl.Focus()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了
    ''' </summary>
    Private Sub frmZaiShJigyokubunbetsuOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進
    ''' </summary>
    Private Sub frmZaiShJigyokubunbetsuOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            '月度コントロールの場合
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                ' PageScroll(True) pages the guide forward; the SF3 handler calls it with False.
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退
    ''' </summary>
    Private Sub frmZaiShJigyokubunbetsuOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            '月度コントロールの場合
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了
    ''' </summary>
    Private Sub frmZaiShJigyokubunbetsuOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Closes every form managed by FormController, not just this one.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "共通処理"

    ''' <summary>
    ''' 入力チェック
    ''' 1.月の入力
    ''' </summary>
    ''' <returns>True：入力値良好</returns>
    Private Function IsValidForm() As Boolean

        '検証条件によってセットされた全てのエラー状態をクリア
        uclFromOutputMonth.ClearError()
        ' Errors from an earlier attempt are cleared first, so only the field failing now is
        ' marked.
        uclToOutputMonth.ClearError()

        ' Checks run in a fixed order and stop at the first failure: empty from, from month
        ' without slip input, empty to, to month without slip input, then a reversed range.
        ' HasShiwakeTsukiInputCheck is asked once per month with the current period kind.
        Dim cSvc As New ZaiFwTsukisuCalcLogicGW()

        ' Progress is shown before the service checks. Each failure closes it before its message,
        ' and success leaves it open for the F9 handler.
        ShowProgress()

        '月
        If uclFromOutputMonth.Value Is Nothing Then
            uclFromOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return False
        End If

        '伝票月度で入力があるか確認
        If Not cSvc.HasShiwakeTsukiInputCheck(UserContext, KiKbn, FromTsuki) Then
            uclFromOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return False
        End If

        '月
        If uclToOutputMonth.Value Is Nothing Then
            uclToOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        End If

        '伝票月度で入力があるか確認
        If Not cSvc.HasShiwakeTsukiInputCheck(UserContext, KiKbn, ToTsuki) Then
            uclToOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        End If

        '月のチェック(TO<FROM)
        If ToTsukisu < FromTsukisu Then
            ' Compares GetTsukisu counts, so equal counts, meaning a single month, pass.
            uclToOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' エラー伝票番号リスト取得
    ''' </summary>
    ''' <param name="cErrorListData">消費税額集計情報</param>
    ''' <returns>エラー伝票番号リスト</returns>
    Private Function GetErrDenpyo(
                                ByVal cErrorListData As CZaiShohizeiErrorListOutputMeisaiData) As Integer()
        ' Returns an empty array, not Nothing, when no rows have GyoKbn 1, so the caller goes on
        ' without showing a dialog.
        Dim alErrDenpyo As New ArrayList
        Dim drErrorList() As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow

        '行区分がエラー値のデータを全て取得
        drErrorList = cErrorListData.C_ZaiShohizeiErrorListOutputMeisai.Select(String.Format("GyoKbn = {0}", 1))

        'エラーがある場合はエラー一覧を表示
        If drErrorList.Length > 0 Then
            ' Progress is closed while the modal error list is shown and reopened after OK.
            CloseProgress()
            Using frmList As New frmZaiShShohizeiErrorList
                frmList.ShohizeiErrorListOutputMeisai = cErrorListData
                If FormController.Instance.ShowDialog(frmList, Me, Nothing) = Windows.Forms.DialogResult.OK Then
                    ShowProgress()
                    ' Each slip number is added once, even when several error rows share it. Rows
                    ' numbered 5, 5 and 7 give {5, 7}.
                    For i As Integer = 0 To drErrorList.Length - 1
                        '既に含まれている伝票番号はスキップ
                        If Array.IndexOf(CType(alErrDenpyo.ToArray(GetType(Integer)), Integer()),
                                         drErrorList(i).ShiwakeSerialNumber) <> -1 Then Continue For
                        alErrDenpyo.Add(drErrorList(i).ShiwakeSerialNumber)
                    Next
                Else
                    ' Any result other than OK cancels: the form's DialogResult is set to Cancel
                    ' and Nothing is returned, and the F9 handler treats both as a request to
                    ' close.
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                    Return Nothing
                End If
            End Using
        End If

        Return CType(alErrDenpyo.ToArray(GetType(Integer)), Integer())

    End Function
#End Region

End Class
