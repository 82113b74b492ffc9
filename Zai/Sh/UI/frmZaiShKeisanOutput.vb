' Prints the consumption tax calculation reports for a month range in the period chosen by the two
' radio buttons. Load fetches client, basic finance, tax quick-reference and invoice registration
' data into fields and sets each sheet's default copy count. F9 reuses those fields to validate
' the range, then blocks or warns according to calculation-method codes compared against a fixed
' cutoff date. It then calls the service gateways in order for the error check, period split,
' breakdown and report data. The two month editors share the SF2/SF3 guide-paging keys, which are
' enabled only while one of them has focus.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway

Public Class frmZaiShKeisanOutput
    Inherits Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"
    ''' <summary>
    ''' Captions put on the SF2 and SF3 keys by the month editors' Enter handlers; the Leave
    ''' handlers blank them and disable the keys again.
    ''' </summary>
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"
    ''' <summary>
    ''' Group code used in Load to find the report list row whose ClassName1 is the sheet name of
    ''' the taxable purchase detail report, the only sheet whose default copy count depends on tax
    ''' settings.
    ''' </summary>
    Private Const GroupCodeKazeiShiireMeisai As String = "ShKeisanKazeiShiireMeisai"
    ''' <summary>
    ''' Compared with the client's KazeiKbn in Load; together with ShirekojoAnbunKbn it decides
    ''' whether the detail sheet starts at one copy or zero.
    ''' </summary>
    Private Const HonsokuKazei As String = "2"
#End Region

#Region "変数"
    '内訳ID-部数インデックス
    Private UchiwakeIDToBusuIndex() As Integer = {0, 1, 2, 12, 14, 15, 3, 13, 4, 5, 8, 9, 6, 7, 10, 11, 16}

    ''' <summary>
    ''' These four sets are filled once in Load and read in F9 through both the fields and the
    ''' properties; nothing here reloads them while the screen stays open.
    ''' </summary>
    Private m_KomonsakiInfo As CmmKomonsakiInfoData
    Private m_ZaiBasicInfo As ZaiBasicInfoData
    ''' <summary>
    ''' May be Nothing or hold no rows; F9 checks both before trusting the quick-reference settings
    ''' and otherwise falls back to the basic info row.
    ''' </summary>
    Private m_CmmKomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData
    ''' <summary>
    ''' F9 reads only row 0's RegistrationDate; an empty table leaves its comparison date at
    ''' Date.MinValue.
    ''' </summary>
    Private m_CmmKomonsakiInvoiceInfo As CmmKomonsakiInvoiceInfoData
    '月数情報
    Private m_tsukiInfo As CZaiTsukisuData
#End Region

#Region "プロパティ"
    '期区分
    Private ReadOnly Property KiKbn() As ZaiFwConst.KiKbn
        Get
            ' With neither button checked, Nothing converts to the enum's default value, which is
            ' what the editors and gateway calls then receive.
            If optOutputKbn0.Checked = True Then
                Return ZaiFwConst.KiKbn.Toki
            ElseIf optOutputKbn1.Checked = True Then
                Return ZaiFwConst.KiKbn.Yokuki
            Else
                Return Nothing
            End If
        End Get
    End Property

    '出力月（自）
    Private ReadOnly Property FromTsuki() As Integer
        Get
            ' The month value used as the Tsuki key when querying the month table and calling the
            ' gateways; ordering of the range is checked with FromTsukisu instead.
            Return NullReplace.NInt(uclFromOutputMonth.DBValue)
        End Get
    End Property
    '出力月（至）
    Private ReadOnly Property ToTsuki() As Integer
        Get
            Return NullReplace.NInt(uclToOutputMonth.DBValue)
        End Get
    End Property
    '出力月（自）期月数
    Private ReadOnly Property FromTsukisu() As Integer
        Get
            ' GetTsukisu supplies the comparable month count; IsValidForm rejects the range when
            ' ToTsukisu is less than FromTsukisu.
            Return uclFromOutputMonth.GetTsukisu()
        End Get
    End Property
    '出力月（至）期月数
    Private ReadOnly Property ToTsukisu() As Integer
        Get
            Return uclToOutputMonth.GetTsukisu()
        End Get
    End Property

    ''' <summary>
    ''' 都度指定科目企業情報クラス
    ''' </summary>
    Private Property KomonsakiInfo() As CmmKomonsakiInfoData
        Get
            Return m_KomonsakiInfo
        End Get
        Set(ByVal value As CmmKomonsakiInfoData)
            m_KomonsakiInfo = value
        End Set
    End Property

    ''' <summary>
    ''' 財務基本情報クラス
    ''' </summary>
    Private Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return m_ZaiBasicInfo
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            m_ZaiBasicInfo = value
        End Set
    End Property

    ''' <summary>
    ''' 都度指定科目消費税早見
    ''' </summary>
    Private Property CmmKomonsakiEarlyShohizeiInfo() As CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return m_CmmKomonsakiEarlyShohizeiInfo
        End Get
        Set(ByVal value As CmmKomonsakiEarlyShohizeiInfoData)
            m_CmmKomonsakiEarlyShohizeiInfo = value
        End Set
    End Property

    ''' <summary>
    ''' 都度指定科目消費税インボイス
    ''' </summary>
    Private Property CmmKomonsakiInvoiceInfo() As CmmKomonsakiInvoiceInfoData
        Get
            Return m_CmmKomonsakiInvoiceInfo
        End Get
        Set(ByVal value As CmmKomonsakiInvoiceInfoData)
            m_CmmKomonsakiInvoiceInfo = value
        End Set
    End Property

#End Region

#Region "画面イベント"
    ''' <summary>
    ''' 画面起動時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiShKeisanOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any failure while loading shows one error message and leaves the remaining fields and
        ' copy counts unset, so a later F9 may fail on the missing data.
        Try
            '都度指定科目企業情報クラス取得
            KomonsakiInfo = New ZaiFwKomonsakiInfoLogicGW().GetKomonsakiInfoData(Me.UserContext)
            '月数情報取得
            m_tsukiInfo = New ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(Me.UserContext, 1)

            '財務基本情報クラス取得
            ZaiBasicInfo = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(Me.UserContext)

            '都度指定科目消費税早見
            CmmKomonsakiEarlyShohizeiInfo = New ZaiFwKomonsakiEarlyShohizeiInfoLogicGW().GetKomonsakiEarlyShohizeiInfoData(Me.UserContext)
            '都度指定科目消費税インボイス
            CmmKomonsakiInvoiceInfo = New ZaiFwKomonsakiInvoiceInfoLogicGW().GetKomonsakiInvoiceInfoData(Me.UserContext)

            ' Row 0 of the client info must exist; an empty table throws here and is reported by
            ' the Catch below.
            Dim KazeiKbn As String = Me.KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            Dim ShirekojoAnbunKbn As Boolean = Me.KomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn

            ' Finds the detail report's display name by group code; sheet rows are matched against
            ' it by their text in column 0, and drList(0) assumes the group is present.
            Dim drList() As DataRow = m_ReportList.Tables(0).Select(String.Format("GroupCode = '{0}'", GroupCodeKazeiShiireMeisai))
            Dim shiireMeisaiName As String = drList(0).Item("ClassName1").ToString()
            Dim sheetName As String
            For i As Integer = 0 To ReportListSheet.MaxRows - 1
                sheetName = ReportListSheet.Item(0, i).Text
                Dim Busu As Integer
                ' Example: KazeiKbn "2" with ShirekojoAnbunKbn True gives the detail sheet 1 copy;
                ' any other combination gives it 0, while every other sheet always gets 1.
                If shiireMeisaiName.Equals(sheetName) = True Then
                    '課税かつ本則
                    If KazeiKbn.Equals(HonsokuKazei) = True AndAlso ShirekojoAnbunKbn = True Then
                        Busu = 1
                    Else
                        Busu = 0
                    End If
                Else
                    Busu = 1
                End If
                ' Copy counts are set by sheet name; only the fourth argument varies in this loop.
                SetBusu(sheetName, 0, 0, Busu, 0, 0, 0)
            Next
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 期区分切替時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' CheckedChanged fires on both the button being cleared and the one being set;
            ' ignoring the unchecked sender makes the update run once per switch, with the new
            ' value.
            If DirectCast(sender, JalnorexRadioButton).Checked = False Then Exit Sub

            ' Both editors get the same period so their guides and month values refer to one
            ' period, matching the single KiKbn that F9 passes to every query.
            uclFromOutputMonth.KiKbn = KiKbn
            uclToOutputMonth.KiKbn = KiKbn
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex)
        End Try
    End Sub

#Region "LiteDataTextEditor制御"
    ''' <summary>
    ''' 出力月(自)GotFocus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        Try
            ' SF2/SF3 handlers act only when the active control is a month editor, so the keys are
            ' offered only while one has focus.
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月(自)LostFocus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        Try
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月(自) GuideSelected
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' After a month is picked from the guide, focus moves on to the next tab stop,
            ' wrapping around at the end.
            Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月(至)GotFocus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
        Try
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月(至)LostFocus
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
        Try
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)キー押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Pressing Down on an empty To month copies the From value, so a one-month range needs
            ' only one entry.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso uclToOutputMonth.Value Is Nothing Then
                uclToOutputMonth.Value = uclFromOutputMonth.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)のガイド選択
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            Me.SelectNextControl(uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#End Region

#Region "ファンクションキーイベント"

    Private Sub frmZaiShKeisanOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The dialog is disposed when it closes; F9 reads the output style from the gateway on
            ' every run, so changes made there take effect on the next run.
            Using F6Form As New Fw2.UI.frmZaiFw2PrintStyleInput
                FormController.Instance.ShowDialog(F6Form, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiShKeisanOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' Validate commits the focused editor's value before IsValidForm reads it; IsValidForm
            ' leaves the progress display open when it succeeds.
            If Validate() = False Then Exit Sub
            If IsValidForm() = False Then Exit Sub

            ' Converts the From month to the start date and the To month to the end date of their
            ' month rows; index 0 assumes the table has a row for each month and period.
            Dim FTsuki As Date = DirectCast(DirectCast(m_tsukiInfo.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = {1}", FromTsuki, CInt(KiKbn))), Global.System.Data.DataRow())(0), Global.Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow).KikanFrom
            Dim TTsuki As Date = DirectCast(DirectCast(m_tsukiInfo.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = {1}", ToTsuki, CInt(KiKbn))), Global.System.Data.DataRow())(0), Global.Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow).KikanTo
            ' Effective tax settings for the client's starting fiscal year, built from the three
            ' loaded sets; they are used below only when quick-reference rows exist.
            Dim shohizeiCalcMethodKbn As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShohizeiSetting = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShohizeiSetting(Me.m_KomonsakiInfo, Me.m_ZaiBasicInfo, Me.m_CmmKomonsakiEarlyShohizeiInfo)
            Dim shohizeiSetting As Fw.Data.ZaiShohizeiSetting.ShohizeiInfo = shohizeiCalcMethodKbn.GetShohizeiSetting(Me.UserContext.Komonsaki.FromJigyoNendo)

            'FromとToの比較
            If TTsuki >= #10/1/2023# Then
                '積上指定を除外指定(実行不可とする)
                '一括指定を選択している場合は対処不可とする
                Dim exclusion As New List(Of String)({"0", "1", "3"})
                ' When the range ends on or after the cutoff, codes 0, 1 or 3 together with
                ' DirectDebitKbn "2" and NenIkkatsuKeisanType False stop the run with an error,
                ' checked first on the basic info row and then on the quick-reference settings.
                If exclusion.Contains(m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) AndAlso m_ZaiBasicInfo.M_ZaiBasicInfo(0).DirectDebitKbn = "2" AndAlso m_ZaiBasicInfo.M_ZaiBasicInfo(0).NenIkkatsuKeisanType = False Then
                    UIUtil.ShowMessage2(UserContext, "Zai_err_ShNenIkkatsuWirimodoshiTsumiage")
                    Exit Sub
                End If
                '■2023.12.15 消費税早見データ導入伴う改修 start
                If Me.m_CmmKomonsakiEarlyShohizeiInfo IsNot Nothing AndAlso Me.m_CmmKomonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 Then
                    '対処方法が0,1,3の時に判定
                    If exclusion.Contains(shohizeiSetting.ShohizeiCalcMethodKbn) AndAlso shohizeiSetting.DirectDebitKbn = "2" AndAlso shohizeiSetting.NenIkkatsuKeisanType = False Then
                        UIUtil.ShowMessage2(UserContext, "Zai_err_ShNenIkkatsuWirimodoshiTsumiage")
                        Exit Sub
                    End If
                End If
                '■2023.12.15 消費税早見データ導入伴う改修 End
            End If

            '都度となる取引日付を決める
            Dim TsumiageDate As New Date()
            ' Date.MinValue, the default of New Date(), stands for no registration row; both
            ' warning tests below branch on it.
            If m_CmmKomonsakiInvoiceInfo.M_CmmKomonsakiInvoiceInfo.Count <> 0 Then TsumiageDate = m_CmmKomonsakiInvoiceInfo.M_CmmKomonsakiInvoiceInfo(0).RegistrationDate
            Dim isWarning As Boolean = False
            ''●①都度登録日以前かつFrom ～ToがFromはセットなしToはセットの場合、内部処理で都度
            ''●②都度登録日以降でInvoiceインポート期間と1段階ずれてる場合、内部処理で都度
            If (TsumiageDate <> DateTime.MinValue AndAlso FTsuki < #10/1/2023# AndAlso #10/1/2023# <= TTsuki AndAlso #10/1/2023# < TsumiageDate) _
                OrElse (#10/1/2023# <= FTsuki AndAlso FTsuki < TsumiageDate) Then
                ' Reached when the range starts before the cutoff, ends on or after it and
                ' registration is after it, or when the range starts at or after the cutoff but
                ' before registration; codes 0 or 1 then warn, taken from quick-reference data if
                ' present, else from basic info.
                If m_CmmKomonsakiEarlyShohizeiInfo IsNot Nothing AndAlso m_CmmKomonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 Then
                    '参照できる場合
                    '早見表
                    '被選択取引の対処方法を取得
                    If shohizeiSetting.ShohizeiCalcMethodKbn = "0" OrElse shohizeiSetting.ShohizeiCalcMethodKbn = "1" Then
                        isWarning = True
                    End If
                Else
                    '参照できない場合
                    '財務基本（基本対表6）
                    If m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "0" OrElse m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "1" Then
                        isWarning = True
                    End If
                End If
            End If
            ' With no registration row, any range ending on or after the cutoff warns for
            ' basic-info codes 0 or 1, whatever the quick-reference data says.
            If #10/1/2023# <= TTsuki AndAlso TsumiageDate = DateTime.MinValue Then
                '財務基本（基本対表6）
                If m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "0" OrElse m_ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn = "1" Then
                    isWarning = True
                End If
            End If
            If isWarning = True Then
                ' Answering Yes to this confirmation aborts the run; any other answer continues to
                ' the error check.
                If UIUtil.ShowMessage2(Me.UserContext, "Zai_con_ShTsumiageFutekiyo") = Framework.UI.MessageDialogResult2.Yes Then
                    Exit Sub
                End If
            End If
            Dim logicGW As New ZaiShShohizeiCalcLogicGW()
            ' The error rows returned here go to GetErrDenpyo, which may show them in a list and
            ' ask whether to continue.
            Dim ErrorListData As Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData = logicGW.CheckShohizeiError(UserContext, KiKbn, FromTsuki, ToTsuki, False)

            Dim ShiwakeSerialNumber As Integer()
            ' The collected serial numbers are passed on to CreateShohizeiUchiwake below.
            ShiwakeSerialNumber = GetErrDenpyo(ErrorListData)

            ' GetErrDenpyo sets DialogResult to Cancel when the error list is cancelled; the
            ' screen is then closed instead of continuing.
            If DialogResult = Windows.Forms.DialogResult.Cancel Then
                Me.Close()
                Exit Sub
            End If

            Dim ShoriInfo As ZaiOutputStyleData = New ZaiFw2OutputStyleLogicGW().GetData(Me.UserContext)
            '消費税計算区分選択画面判定を呼び出す。
            Dim KuYuKakuTeiData As CZaiDivideJudgementData = logicGW.DivideJudgement(Me.UserContext, KiKbn, FromTsuki, ToTsuki)

            ' Confirmation is needed only when the range splits into two or more calculation
            ' periods; each line reads like 期間1【割戻】 followed by the Japanese-era from and to
            ' dates.
            If KuYuKakuTeiData.C_ZaiDivideJudgement.Count > 1 Then
                Dim strShohizeiShoriHoho As String
                Dim lstKeisan As New List(Of String)
                For i As Integer = 0 To KuYuKakuTeiData.C_ZaiDivideJudgement.Count - 1
                    strShohizeiShoriHoho = String.Empty
                    Select Case KuYuKakuTeiData.C_ZaiDivideJudgement(i).Kikan
                        Case ZaiShConst.ZaiShKeisanKbn.Kikan1
                            strShohizeiShoriHoho = "期間1"
                        Case ZaiShConst.ZaiShKeisanKbn.Kikan2
                            strShohizeiShoriHoho = "期間2"
                        Case ZaiShConst.ZaiShKeisanKbn.Kikan3
                            strShohizeiShoriHoho = "期間3"
                    End Select
                    Select Case KuYuKakuTeiData.C_ZaiDivideJudgement(i).ShohizeiShoriHoho
                        Case "0"    '積上
                            strShohizeiShoriHoho = strShohizeiShoriHoho & "【積上】                ："
                        Case "1"    '売上:積上、仕入:割戻
                            strShohizeiShoriHoho = strShohizeiShoriHoho & "【売上:積上、仕入:割戻】："
                        Case "2"    '割戻
                            strShohizeiShoriHoho = strShohizeiShoriHoho & "【割戻】                ："
                        Case "3"    '売上:割戻、仕入:積上
                            strShohizeiShoriHoho = strShohizeiShoriHoho & "【売上:割戻、仕入:積上】："
                    End Select

                    Dim dateUtilObj As New DateUtil
                    Dim JdateFrom As JapaneseEra = dateUtilObj.ToJapaneseEra(KuYuKakuTeiData.C_ZaiDivideJudgement(i).DateFrom)
                    Dim JdateTo As JapaneseEra = dateUtilObj.ToJapaneseEra(KuYuKakuTeiData.C_ZaiDivideJudgement(i).DateTo)

                    strShohizeiShoriHoho = strShohizeiShoriHoho & JdateFrom.Text & "～" & JdateTo.Text
                    lstKeisan.Add(strShohizeiShoriHoho)

                Next
                ' Pads the list so indices 0 to 2 exist for the three message parameters; with two
                ' periods j runs 1 to 2 and adds two blanks, so lstKeisan(2) is empty.
                For j As Integer = KuYuKakuTeiData.C_ZaiDivideJudgement.Count - 1 To 2
                    lstKeisan.Add("")
                Next
                ' As with the earlier confirmation, Yes cancels the run.
                If UIUtil.ShowMessage2(UserContext, "Zai_con_ShDviveCalc", "Keisankikan1", lstKeisan(0), "Keisankikan2", lstKeisan(1), "Keisankikan3", lstKeisan(2)) = Framework.UI.MessageDialogResult2.Yes Then
                    Exit Sub
                End If
            End If

            '消費税内訳作成
            Dim UchiwakeData As ZaiShShohizeiUchiwakeShukeiData = logicGW.CreateShohizeiUchiwake(Me.UserContext, KuYuKakuTeiData, KiKbn, FromTsuki, ToTsuki, ShoriInfo.M_ZaiOutputStyle(0).ShKeisanUchiZeigaiPLKamokuOutputKbn, ShoriInfo.M_ZaiOutputStyle(0).ShKeisanUchiHojoMeisaiOutputKbn, ShiwakeSerialNumber)
            'レポート作成処理
            Dim output As ZaiShKeisanOutputResultData = New ZaiShKeisanOutputCreateLogicGW().CreateReportData(UserContext, UchiwakeData, KuYuKakuTeiData)

            ' Progress is closed before the no-data message; Finally closes it again on every
            ' path.
            CloseProgress()

            'レコードが１件も無いシートのある部数が有る(全ての行に金額が無い)かチェック
            Dim hit As Boolean = False
            ' index is an output flag position and UchiwakeIDToBusuIndex maps it to the sheet row
            ' holding that report's copy count, e.g. flag 6 to row 3 and flag 3 to row 12; output
            ' proceeds only if some report has data and a copy count above zero.
            For index As Integer = 0 To 16
                If 0 < Me.ReportListSheet(Me.UchiwakeIDToBusuIndex(index), frmFwkPrintShijiBase.ColumnShurui.Busu) AndAlso output.OutputDataFlg(index) = True Then
                    hit = True
                    Exit For
                End If
            Next
            If hit = False Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
                Exit Sub
            End If

            Dim printInfo As New PrintShijiDataInfo
            ' The Add calls follow sheet row order: flags 0, 1, 2, 6, 8, 9, 12, 13, 10, 11, 14,
            ' 15, 3, 7, 4, 5, 16 map to rows 0 through 16. Each control is added when its flag is
            ' set, all sharing the same output object; copy counts enter only the check above.
            If output.OutputDataFlg(0) = True Then
                printInfo.Add("ZaiShKeisanKazeiHyojunOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(1) = True Then
                printInfo.Add("ZaiShKeisanKashidaoreKaishuOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(2) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiireOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(6) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiireHenkanOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(8) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiire80KouOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(9) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiireHenkan80KouOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(12) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiire70KouOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(13) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiireHenkan70KouOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(10) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiire50KouOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(11) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiireHenkan50KouOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(14) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiire30KouOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(15) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiireHenkan30KouOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(3) = True Then
                printInfo.Add("ZaiShKeisanKazeiKamotsuOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(7) = True Then
                printInfo.Add("ZaiShKeisanTanaoroshiOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(4) = True Then
                printInfo.Add("ZaiShKeisanHenkanTaikaOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(5) = True Then
                printInfo.Add("ZaiShKeisanKashidaoreOutputEditControl", Nothing, output)
            End If

            If output.OutputDataFlg(16) = True Then
                printInfo.Add("ZaiShKeisanKazeiShiireMeisaiOutputEditControl", Nothing, output)
            End If

            Me.ReportStartCallingAuto(printInfo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex)
        Finally
            ' Runs on every exit path, including the early Exit Sub returns, so the progress
            ' display opened in IsValidForm is always closed before focus is restored.
            CloseProgress()
            If Not Me.ActiveControl Is Nothing Then
                Me.ActiveControl.Focus()
            End If
        End Try
    End Sub


    Private Sub frmZaiShKeisanOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex)
        End Try
    End Sub


    Private Sub frmZaiShKeisanOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' SF2 pages the editor's guide forward with True, SF3 backward with False; any other
            ' active control ignores the key.
            If (TypeOf Me.ActiveControl Is Fw.UI.ZaiFwTsukiAppointTextEditor) Then
                DirectCast(Me.ActiveControl, Fw.UI.ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiShKeisanOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If (TypeOf Me.ActiveControl Is Fw.UI.ZaiFwTsukiAppointTextEditor) Then
                DirectCast(Me.ActiveControl, Fw.UI.ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiShKeisanOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "プライベートメソッド"
    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean
        'エラーを解除
        uclFromOutputMonth.ClearError()
        ' Both error marks are cleared first so a mark from an earlier failed run does not linger.
        uclToOutputMonth.ClearError()
        'ロジックGW
        Dim tsukiLogicGW As New ZaiFwTsukisuCalcLogicGW()

        '処理中表示はじめ
        ShowProgress()

        '出力月(自)が入力されていない場合、エラー
        If uclFromOutputMonth.Value Is Nothing Then
            ' Every failure marks the editor, closes progress before the message, focuses the
            ' editor and returns False; checks run From empty, From without journal month, To
            ' empty, To without journal month, then order, so only the first problem is shown.
            uclFromOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            uclFromOutputMonth.Focus()
            Return False
        End If

        '出力月(自)に対する仕訳月数が無い場合、エラー
        If tsukiLogicGW.HasShiwakeTsukiInputCheck(UserContext, KiKbn, FromTsuki) = False Then
            uclFromOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            uclFromOutputMonth.Focus()
            Return False
        End If

        '出力月(至)が入力されていない場合、エラー
        If uclToOutputMonth.Value Is Nothing Then
            uclToOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            uclToOutputMonth.Focus()
            Return False
        End If

        '出力月(至)に対する仕訳月数が無い場合、エラー
        If tsukiLogicGW.HasShiwakeTsukiInputCheck(UserContext, KiKbn, ToTsuki) = False Then
            uclToOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            uclToOutputMonth.Focus()
            Return False
        End If

        '出力月(自)の開始月数の方が、終了月数より大きい場合、エラー
        If ToTsukisu < FromTsukisu Then
            ' Example: From month count 5 and To month count 3 mark the To editor with
            ' Zai_Err_JiOver; equal counts pass as a one-month range.
            uclToOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")
            uclToOutputMonth.Focus()
            Return False
        End If
        ' Success leaves the progress display open for F9's gateway calls.
        Return True
    End Function

    ''' <summary>
    ''' Returns the distinct ShiwakeSerialNumber values of rows with GyoKbn 1 after the user
    ''' confirms the list, an empty array when there are none, or Nothing after setting DialogResult
    ''' to Cancel when the user cancels.
    ''' </summary>
    Private Function GetErrDenpyo(ByVal cErrorListData As CZaiShohizeiErrorListOutputMeisaiData) As Integer()
        Dim dt As New ArrayList

        Dim errorArr() As Global.Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow = DirectCast(cErrorListData.C_ZaiShohizeiErrorListOutputMeisai.Select(String.Format("GyoKbn = {0}", 1)), Global.Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())
        ' The list dialog is shown only when such rows exist; progress is closed first so it does
        ' not cover the dialog.
        If 0 < errorArr.Length Then
            '訂正・削除・仮払・仮受の伝票が存在する場合、確認メッセージを表示する

            CloseProgress()

            Using form As New frmZaiShShohizeiErrorList
                form.ShohizeiErrorListOutputMeisai = cErrorListData
                If FormController.Instance.ShowDialog(form, Me, Nothing) = Windows.Forms.DialogResult.OK Then
                    ShowProgress()
                    Dim row As Global.Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow
                    For i As Integer = 0 To errorArr.Length - 1
                        row = errorArr(i)

                        ' Duplicates are skipped by a linear search over an array copy of the
                        ' list; serials 5, 5, 7 give 5 and 7.
                        If Array.IndexOf(CType(dt.ToArray(GetType(Integer)), Integer()), row.ShiwakeSerialNumber) = -1 Then
                            dt.Add(row.ShiwakeSerialNumber)
                        End If
                    Next

                    Return CType(dt.ToArray(GetType(Integer)), Integer())
                Else
                    'キャンセルされた場合はレポート実行をキャンセルしフォームに戻る
                    DialogResult = Windows.Forms.DialogResult.Cancel
                    ' F9 checks DialogResult rather than this Nothing to decide to stop.
                    Return Nothing
                End If
            End Using
        End If

        ' Reached only when no GyoKbn 1 rows exist, so the array is empty.
        Return CType(dt.ToArray(GetType(Integer)), Integer())
    End Function

#End Region
End Class
