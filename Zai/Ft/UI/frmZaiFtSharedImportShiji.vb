' Collects an import request for a shared-import service (a connection group, a capture date range
' and the kinds of documents to take in), then fetches the matching accounting data from the
' server and hands it back through the Result properties. Load reads previous capture records and
' the allowed date bounds, shows or hides checkboxes by service type, fills the group combo and
' derives a default range. Changing the group recomputes that range. OK checks the range against
' yokkiDate and shiwakeInputStartDate, builds the list of selected data classes, fetches and
' filters the data, unlocks anything dropped and sets DialogResult to OK. A registry setting can
' switch the OK path to replaying or recording the two result models as XML files.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Xml.Serialization
Imports System.IO

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.SharedImport
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class frmZaiFtSharedImportShiji
    Inherits FormBase

    ''' <summary>
    ''' Latest date accepted for either end of the range, computed once in Load; SetDefaultKikan
    ''' also uses it as the year end when it checks whether yesterday falls in the year.
    ''' </summary>
    Dim yokkiDate As Date
    ''' <summary>
    ''' Earliest date accepted for either end of the range, and the default start when a group has
    ''' no recorded capture date.
    ''' </summary>
    Dim shiwakeInputStartDate As Date
    ''' <summary>
    ''' Current progress dialog, or Nothing when none is open.
    ''' </summary>
    Dim myProgress As JalnorexProgressDialog
    Private fintechUILogic As New ZaiFwFintechUILogic

    ''' <summary>
    ''' Fintech settings, loaded only for SmartStorage; OK writes the two checkbox values back into
    ''' its first row, and only the SmartStorage branches touch it.
    ''' </summary>
    Private fintechInfoData As ZaiFintechInfoData
    ''' <summary>
    ''' Registry switch read in Load: "read" replaces the server fetch with XML files, "write" saves
    ''' the fetched result to them, and any other value takes the normal path.
    ''' </summary>
    Dim testMode As String = String.Empty

    ''' <summary>
    ''' ServiceType, BasicInfoData and AccountingSelectData are read from Load onward and are not
    ''' assigned by the code here before disposal.
    ''' </summary>
    Public Property ServiceType As ZaiFwConst.SharedImport.ServiceType
    Public Property BasicInfoData As ZaiBasicInfoData
    Public Property AccountingSelectData As ZaiFwSharedImportResultAccountingDataSelectModel
    Public Property ResultSharedImportSelectInfoData As ZaiSharedImportSelectInfoData
    ''' <summary>
    ''' Outputs: ResultData and ResultSelectGroupModel are filled by OK, and
    ''' ResultIsKamokuCandidates is set only for SmartStorage, otherwise staying False.
    ''' </summary>
    Public Property ResultData As ZaiFwSharedImportResultAccountingDataModel = Nothing
    Public Property ResultSelectGroupModel As ZaiFwSharedImportDataSelectGroupModel = Nothing
    Public Property ResultIsKamokuCandidates As Boolean = False

    Private Sub frmZaiFtCommonImportShiji_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            testMode = RegUtil.GetSettingString("SharedImportTest", Nothing)

            ' Order matters: the select data and the two bound dates must exist before
            ' SetComboItem, because filling the combo can raise SelectedIndexChanged, which runs
            ' SetDefaultKikan against them.
            ShowProgress("ロード", "起動中です…")

            ' データ取得
            GetSelectData()

            '利用年度のデフォルト設定のため、逆基期指定を行う（初期は"0"期前が基期となる）
            yokkiDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.Zensouki)
            ' Dateからシステム設定の仕訳入力開始月に変換する
            shiwakeInputStartDate = New ZaiFwTsukisuCalcLogicGW().GetTsukiFromDateDBLess(UserContext, 1, BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

            '初期時のコントロール設定等

            'スマート・ストレージの設定
            If (ServiceType = SharedImport.ServiceType.SmartStorage) Then
                ' The checkbox defaults come from the stored fintech settings, which OK saves
                ' back.
                fintechInfoData = New ZaiFtFintechBusinessLogicGW().GetFintechData(UserContext)
                chkAutoOCR.Checked = fintechInfoData.M_ZaiFintechInfo(0).IsAutoOCR
                chkKamokuCandidates.Checked = fintechInfoData.M_ZaiFintechInfo(0).IsKamokuCandidates

                ' btnOK ignores hidden boxes even when they are checked, so hiding these removes
                ' the deposit kinds from SmartStorage requests.
                chkReceivableDeposit.Visible = False
                chkDepositCancell.Visible = False
                pnlAutoOCR.Visible = True

                '請求書・受領書の設定
            ElseIf (ServiceType = SharedImport.ServiceType.SmartSeikyuKanri) Then
                ' For SmartSeikyuKanri only the invoice box and the two deposit boxes stay
                ' visible, and the form is shrunk to a fixed height.
                pnlSelectStorage.Visible = False
                chkReceipt.Visible = False
                chkCredit.Visible = False
                chkPassbook.Visible = False
                pnlKamokuCandidates.Visible = False
                Me.Height = 200

            End If

            ' コンボアイテム設定
            SetComboItem()

            ' Called directly as well, so the range follows the selection even when filling the
            ' combo raised no change event; if SetComboItem closed the form, SelectedIndex is -1
            ' and this returns at once.
            SetDefaultKikan()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面ロード時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            'ユーザーのイベントから呼ばれている場合、画面をロードすると中断ダイアログが表示できないため、最小化/非表示を行ってからCloseMeを行う
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            CloseMe()

        Finally
            ' Runs on success and on failure; CloseProgress also copes with an exception raised
            ' before ShowProgress opened anything.
            CloseProgress()

        End Try

    End Sub


    ''' <summary>
    ''' Drops the references to the loaded data and the results; any exception is swallowed so
    ''' disposal completes.
    ''' </summary>
    Private Sub frmZaiFtSharedImportShiji_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed

        Try
            myProgress = Nothing
            fintechUILogic = Nothing

            BasicInfoData = Nothing
            AccountingSelectData = Nothing
            ResultSharedImportSelectInfoData = Nothing
            ResultData = Nothing
            ResultSelectGroupModel = Nothing
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' 入力内容チェック
            uclTorikomiKikanFrom.ClearError()
            ' Both markers are cleared first, so only the field that fails on this pass stays
            ' flagged.
            uclTorikomiKikanTo.ClearError()

            ' 入力内容チェック
            If (uclTorikomiKikanFrom.DBValue Is DBNull.Value) Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                uclTorikomiKikanFrom.SetError()
                uclTorikomiKikanFrom.Focus()
                Exit Sub
            End If

            ' Each end must lie inside shiwakeInputStartDate to yokkiDate, both inclusive; the
            ' checks run From first, then To, and stop at the first failure, focusing that field.
            If (CDate(uclTorikomiKikanFrom.DBValue) < shiwakeInputStartDate OrElse CDate(uclTorikomiKikanFrom.DBValue) > yokkiDate) Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                uclTorikomiKikanFrom.SetError()
                uclTorikomiKikanFrom.Focus()
                Exit Sub
            End If

            If (uclTorikomiKikanTo.DBValue Is DBNull.Value) Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                uclTorikomiKikanTo.SetError()
                uclTorikomiKikanTo.Focus()
                Exit Sub
            End If

            If (CDate(uclTorikomiKikanTo.DBValue) < shiwakeInputStartDate OrElse CDate(uclTorikomiKikanTo.DBValue) > yokkiDate) Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                uclTorikomiKikanTo.SetError()
                uclTorikomiKikanTo.Focus()
                Exit Sub
            End If

            ' Equal ends are allowed; From on the 10th and To on the 1st of the same month fails
            ' here and flags From, not To.
            If (CDate(uclTorikomiKikanTo.DBValue) < CDate(uclTorikomiKikanFrom.DBValue)) Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                uclTorikomiKikanFrom.SetError()
                uclTorikomiKikanFrom.Focus()
                Exit Sub
            End If
            Dim targetDataClass As New List(Of String)
            ' A kind counts only if its box is both checked and visible, so kinds hidden for the
            ' current service type are never requested.
            If (chkReceipt.Checked AndAlso chkReceipt.Visible) Then
                targetDataClass.Add(DataClass.Receipt.Value)
            End If

            If (chkInvoice.Checked AndAlso chkInvoice.Visible) Then
                ' The invoice box maps to Invoice for SmartStorage and to Receivable for any other
                ' service type.
                targetDataClass.Add(If(ServiceType = SharedImport.ServiceType.SmartStorage, DataClass.Invoice.Value, DataClass.Receivable.Value))
            End If

            If (chkCredit.Checked AndAlso chkCredit.Visible) Then
                targetDataClass.Add(DataClass.Credit.Value)
            End If

            If (chkPassbook.Checked AndAlso chkPassbook.Visible) Then
                targetDataClass.Add(DataClass.Passbook.Value)
            End If

            If (chkReceivableDeposit.Checked AndAlso chkReceivableDeposit.Visible) Then
                targetDataClass.Add(DataClass.ReceivableDeposit.Value)
            End If

            If (chkDepositCancell.Checked AndAlso chkDepositCancell.Visible) Then
                targetDataClass.Add(DataClass.DepositCancell.Value)
            End If

            ' Stops when no box is ticked, or only hidden ones are, and moves focus into the
            ' checkbox panel.
            If (targetDataClass.Count = 0) Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_SelectOneMore", "", "", "", "", "", "")
                Me.SelectNextControl(pnlDataClassCheckbox, True, True, True, True)
                Exit Sub
            End If

            ' Replay: both result models are loaded from the files written in write mode, which
            ' skips the server, the filtering and the return-code check.
            If testMode = "read" Then
                Dim folderpath As String = New FwkFolderSettingLogicGW().GetFolderPath(UserContext, "ExportFolderPath")

                Dim xs As New XmlSerializer(GetType(ZaiFwSharedImportResultAccountingDataModel))
                ' FileMode.Open throws if the file is absent, and the outer Catch reports it.
                Using fs As New FileStream(Path.Combine(folderpath, "SharedImportData1.xml"), FileMode.Open, FileAccess.Read, FileShare.Read)
                    ResultData = CType(xs.Deserialize(fs), ZaiFwSharedImportResultAccountingDataModel)
                End Using

                Dim xsSelectGroup As New XmlSerializer(GetType(ZaiFwSharedImportDataSelectGroupModel))
                Using fs As New FileStream(Path.Combine(folderpath, "SharedImportData2.xml"), FileMode.Open, FileAccess.Read, FileShare.Read)
                    ResultSelectGroupModel = CType(xsSelectGroup.Deserialize(fs), ZaiFwSharedImportDataSelectGroupModel)
                End Using

            Else

                ' 取込データ取得
                GetAccountingData(targetDataClass)

                ' Success needs return code "00" and at least one record left after
                ' GetAccountingData's filtering; otherwise ResultData stays assigned, the server's
                ' ReturnMessage is shown and the dialog stays open.
                If (ResultData.ReturnCode = "00" AndAlso ResultData.Accountings IsNot Nothing AndAlso ResultData.Accountings.Count <> 0) Then
                    ' The returned group is the AccountingSelectData entry matching the combo
                    ' value, not the copy the combo holds.
                    ResultSelectGroupModel = AccountingSelectData.SelectGroups.FirstOrDefault(Function(x) x.GroupID = cboSelectDate.SelectedItem.Value.ToString())
                Else
                    UIUtil.ShowErrorMessage($"取込対象データが取得できませんでした。{vbCrLf}{ResultData.ReturnMessage}", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                    Me.SelectNextControl(lblSelectDate, True, True, True, True)
                    Exit Sub
                End If

            End If

            ' Record: both files are overwritten with the current results so that read mode can
            ' replay them later.
            If testMode = "write" Then
                Dim folderpath As String = New FwkFolderSettingLogicGW().GetFolderPath(UserContext, "ExportFolderPath")

                Dim xs As New XmlSerializer(GetType(ZaiFwSharedImportResultAccountingDataModel))
                Using writer As New FileStream(Path.Combine(folderpath, "SharedImportData1.xml"), FileMode.Create, FileAccess.Write, FileShare.None)
                    xs.Serialize(writer, ResultData)
                End Using

                Dim xsSelectGroup As New XmlSerializer(GetType(ZaiFwSharedImportDataSelectGroupModel))
                Using writer As New FileStream(Path.Combine(folderpath, "SharedImportData2.xml"), FileMode.Create, FileAccess.Write, FileShare.None)
                    xsSelectGroup.Serialize(writer, ResultSelectGroupModel)
                End Using

            End If

            If ServiceType = SharedImport.ServiceType.SmartStorage Then
                ResultIsKamokuCandidates = chkKamokuCandidates.Checked
            End If

            ' On a modal dialog, setting DialogResult closes the form only after this handler
            ' returns, so the settings save below still runs first.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

            ' スマート・ストレージの場合
            If ServiceType = SharedImport.ServiceType.SmartStorage Then
                ' The two SmartStorage checkbox choices are stored so that the next Load starts
                ' from them.
                fintechInfoData.M_ZaiFintechInfo(0).IsAutoOCR = chkAutoOCR.Checked
                fintechInfoData.M_ZaiFintechInfo(0).IsKamokuCandidates = chkKamokuCandidates.Checked
                Call New ZaiFtFintechBusinessLogicGW().SetFintechData(UserContext, fintechInfoData)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("OKボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Try
            ' 画面を閉じる
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' 前回取込期間
    ''' </summary>
    Private Sub cboSelectDateChanged(sender As Object, e As EventArgs) Handles cboSelectDate.SelectedIndexChanged
        ' Changing the group recomputes both dates, replacing any edits the user made to the
        ' range.
        Try
            ' 取込先選択時の処理（取込期間を設定する）
            SetDefaultKikan()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("取込先選択時に例外が発生しました。 ", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' 必要なデータを取得する
    ''' </summary>
    Private Sub GetSelectData()
        ' Previous capture records for this service type, later looked up by JimushoID, NaibuID,
        ' service type and group ID.
        ResultSharedImportSelectInfoData = New ZaiFtSharedImportBusinessLogicGW().GetSharedImportSelectData(UserContext, ServiceType.Value)
    End Sub

    ''' <summary>
    ''' 次回取込期間を設定
    ''' </summary>
    Private Sub SetDefaultKikan()
        ' With no selection, for example an empty combo, the dates are left untouched.
        If (cboSelectDate.SelectedIndex = -1) Then Exit Sub

        '前回取込日を取得
        Dim selectInfoRow = ResultSharedImportSelectInfoData.M_ZaiSharedImportSelectInfo.FindByJimushoIDNaibuIDServiceTypeGroupID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, ServiceType.Value, cboSelectDate.SelectedItem.Value.ToString())
        ' The range resumes the day after the last capture, or else starts at
        ' shiwakeInputStartDate; the result is not checked against the bounds until OK.
        If (selectInfoRow IsNot Nothing AndAlso selectInfoRow.IsCaptureDateNull() = False) Then
            '前回取込日がある場合は初期値は前回取込日の翌日をセット
            uclTorikomiKikanFrom.Value = DateAdd(DateInterval.Day, 1, selectInfoRow.CaptureDate)
        Else
            '前回取込日がない場合は初期値は仕訳入力開始日をセット
            uclTorikomiKikanFrom.Value = shiwakeInputStartDate
        End If

        '昨日
        Dim yesterday As Date = Now.Date.AddDays(-1)
        ' When yesterday lies between FromJigyoNendo and yokkiDate, To is yesterday, or equals
        ' From if From is later; a capture two days ago gives From and To both yesterday, and a
        ' capture yesterday gives From and To both today.
        If CDate(UserContext.Komonsaki.FromJigyoNendo) <= yesterday AndAlso CDate(yokkiDate) >= yesterday Then
            '事業年度に昨日が含まれる場合
            If CDate(uclTorikomiKikanFrom.DBValue) > yesterday Then
                '前回取込日が昨日以降の場合
                uclTorikomiKikanTo.DBValue = uclTorikomiKikanFrom.DBValue
            ElseIf CDate(uclTorikomiKikanFrom.DBValue) <= yesterday Then
                '前回取込日が昨日以前の場合
                uclTorikomiKikanTo.DBValue = yesterday
            End If
        Else
            ' Outside that window To becomes ToJigyoNendo, or yokkiDate when From is already past
            ' ToJigyoNendo.
            If CDate(uclTorikomiKikanFrom.DBValue) > UserContext.Komonsaki.ToJigyoNendo Then
                '前回取込日が事業年度以降の場合
                uclTorikomiKikanTo.DBValue = yokkiDate
            ElseIf CDate(uclTorikomiKikanFrom.DBValue) <= UserContext.Komonsaki.ToJigyoNendo Then
                '前回取込日が事業年度以前の場合
                uclTorikomiKikanTo.DBValue = UserContext.Komonsaki.ToJigyoNendo
            End If

        End If

    End Sub

    ''' <summary>
    ''' コンボアイテム設定
    ''' </summary>
    Private Sub SetComboItem()
        ' maxIndex tracks the group with the latest CaptureDate and stays -1 when no group has
        ' one.
        Dim maxDate As Date = Date.MinValue
        Dim maxIndex As Integer = -1
        Dim itemList As New ArrayList()
        ' The items are new models sorted by GroupID, so combo indexes follow that order and
        ' maxIndex refers to it.
        For Each x In (From p In AccountingSelectData.SelectGroups Order By p.GroupID)
            Dim item As New ZaiFwSharedImportDataSelectGroupModel()
            item.GroupID = x.GroupID
            item.GroupName = x.GroupName
            ' The display text is the group ID, two spaces, then the name.
            item.GroupNameRuby = $"{x.GroupID}  {x.GroupName}"

            itemList.Add(item)

            Dim selectInfoRow = ResultSharedImportSelectInfoData.M_ZaiSharedImportSelectInfo.FindByJimushoIDNaibuIDServiceTypeGroupID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, ServiceType.Value, x.GroupID)
            If (selectInfoRow IsNot Nothing AndAlso selectInfoRow.IsCaptureDateNull() = False) Then
                ' The strict comparison keeps the earlier group in GroupID order when two share
                ' the latest capture date.
                If maxDate < selectInfoRow.CaptureDate Then
                    maxDate = selectInfoRow.CaptureDate
                    maxIndex = itemList.Count - 1
                End If

            End If

        Next

        If itemList.Count = 0 Then
            UIUtil.ShowErrorMessage("接続先がありませんので終了します。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            'ユーザーのイベントから呼ばれている場合、フォームクローズを行うとフレームワークの例外処理で処理中断ダイアログが表示できないため、最小化/非表示を行ってからCloseMeを行う
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            CloseMe()
            Exit Sub
        Else

            cboSelectDate.DataSource = itemList
            cboSelectDate.DisplayMember = "GroupNameRuby"
            cboSelectDate.DescriptionMember = "GroupName"
            cboSelectDate.ValueMember = "GroupID"
            ' The most recently captured group is preselected; otherwise the combo keeps whatever
            ' selection the binding gives it.
            If maxIndex <> -1 Then
                cboSelectDate.SelectedIndex = maxIndex
            End If
        End If

    End Sub

    ''' <summary>
    ''' 取込データ取得
    ''' </summary>
    Private Sub GetAccountingData(ByVal targetDataClass As List(Of String))

        Try
            ShowProgress("処理中.....", $"サーバからデータを取得中です。{vbCrLf}しばらくお待ちください。")

            ' The dates are read again here, after btnOK has validated them.
            Dim startDate As Date = uclTorikomiKikanFrom.Value
            Dim endDate As Date = uclTorikomiKikanTo.Value
            ' The group passed to the fetch and to the unlock call is the AccountingSelectData
            ' entry whose GroupID matches the combo value.
            Dim dataSelectGroupModel As ZaiFwSharedImportDataSelectGroupModel = AccountingSelectData.SelectGroups.FirstOrDefault(Function(x) x.GroupID = cboSelectDate.SelectedItem.Value.ToString())

            ' 取込データ取得
            ResultData = fintechUILogic.GetSmartAccountingData(UserContext, _
                                                                     startDate, _
                                                                     endDate, _
                                                                     ServiceType.ToString, _
                                                                     dataSelectGroupModel, _
                                                                     True)


            ' 指定された期間以外のデータを削除
            Dim isNeedAutoAnalysis As Boolean = ServiceType = SharedImport.ServiceType.SmartStorage AndAlso chkAutoOCR.Checked = False
            ' Removed records are collected by FileID and unlocked in one call; the trade-date
            ' filter applies only for SmartStorage with automatic OCR unchecked, and only to
            ' records flagged IsAutoAnalysis.
            Dim unLockList As New List(Of String)
            If (ResultData.ReturnCode = "00") Then

                ' The loop walks backwards so that removing a record does not shift the indexes
                ' still to be visited.
                For i As Integer = ResultData.Accountings.Count - 1 To 0 Step -1
                    Dim accountingItem As ZaiFwSharedImportAccountingModel = ResultData.Accountings(i)
                    ' Records of kinds not selected in the dialog are dropped.
                    If (targetDataClass.Contains(accountingItem.DataClass) = False) Then
                        '該当しないデータ種類なので取消
                        unLockList.Add(ResultData.Accountings(i).FileID)
                        ResultData.Accountings.Remove(ResultData.Accountings(i))
                    Else
                        '対象データ種類の場合は、取引日チェック（自動解析データの場合は取引日が対象期間外の場合は取消）
                        If (isNeedAutoAnalysis = True AndAlso accountingItem.IsAutoAnalysis = True) Then
                            ' Both ends are inclusive: a trade date equal to endDate is kept, and
                            ' one a day later is removed.
                            If (startDate <= accountingItem.TradeDate.Value AndAlso endDate >= accountingItem.TradeDate.Value) Then
                                Continue For
                            End If
                            unLockList.Add(ResultData.Accountings(i).FileID)
                            ResultData.Accountings.Remove(ResultData.Accountings(i))
                        End If

                    End If

                Next

            End If

            ' Unlocking happens only when something was dropped, and it names the same group used
            ' for the fetch.
            If unLockList.Count <> 0 Then
                fintechUILogic.UnlockSmartAccountingData(UserContext, ServiceType.ToString, dataSelectGroupModel, unLockList)
            End If
        Finally
            ' Progress closes even when the fetch or the unlock throws; the exception then reaches
            ' btnOK's Catch.
            CloseProgress()

        End Try


    End Sub

    ''' <summary>
    ''' A fresh dialog is created on each call, and each caller pairs it with CloseProgress in a
    ''' Finally block.
    ''' </summary>
    Public Sub ShowProgress(ByVal Title As String, ByVal Message As String)
        myProgress = New JalnorexProgressDialog
        myProgress.Title = Title
        myProgress.Message = Message
        myProgress.TextVisible = True
        myProgress.UseWaitMessage = True
        ' The bar starts at 0 of 100 and nothing here advances it; the title and message are what
        ' change between calls.
        myProgress.Maximum = 100
        myProgress.Value = 0
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Default
        myProgress.Show(Me)
    End Sub

    Public Sub CloseProgress()
        ' The null check lets this run when no dialog is open, and clearing the field makes a
        ' second call do nothing.
        If myProgress IsNot Nothing Then
            myProgress.Close()
            myProgress = Nothing
        End If
    End Sub

End Class
