' Event handlers and one loader for a journal verification form. Each Validated handler does
' nothing unless its control's Modified flag is set, does its work, then clears the flag; most tax
' work runs only while Mode is true. Debit (Kari) and credit (Kashi) code changes refresh
' consumption-tax defaults unless the tax setting for the slip date is exempt, and a credit
' account change also resets the sub-account and department fields. For the summary (Tekiyo) box,
' Furigana_ResultString collects the IME reading into tekiyoReadString, and
' txtTekiyo_ImeEndComposition turns shortcut readings into actions and then clears it.
' SelectVerifyTsuki loads the journal data for the chosen month and resets the form around it.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Const
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Lib
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSwVerify : Inherits frmZaiFwFormBase

#Region "Constants"
#End Region

#Region "Fields"
#End Region

#Region "Controls"
#End Region


#Region "メソッド"
    ''' <summary>
    ''' Skips the work when focus only passed through the control. In Mode, refreshes the Karikata
    ''' tax defaults for a department change unless the tax setting for the slip date has IsMenzei
    ''' set.
    ''' </summary>
    Private Sub txtKariBumonCode_Validated(sender As Object, e As EventArgs) Handles txtKariBumonCode.Validated
        Try
            If Not txtKariBumonCode.Modified Then
                Exit Sub
            End If
            If Mode Then

                Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetting.GetShohizeiSetting(GetDenpyoDateShiwakeAdd)

                If Not shohizeiInfo.IsMenzei Then

                    Call ShiwakeShohizeiKbnDefault(KariKashiKbn.Karikata, CodeUpdateKbn.Bumon)

                End If

            End If

            ' The flag is cleared only on success, so after an exception the next validation
            ' repeats the work.
            txtKariBumonCode.Modified = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("借方部門コードの検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub
    ''' <summary>
    ''' Passes the slip date, the selected account's YosoKbn (empty when no account row is
    ''' selected), the tax category as an Integer and the current input, rate and claim category
    ''' texts to KazeiKbnbetsuShohizeiKbnDefault.
    ''' </summary>
    Private Sub txtKariKazeiKbn_Validated(sender As Object, e As EventArgs) Handles txtKariKazeiKbn.Validated
        Try
            If Not txtKariKazeiKbn.Modified Then
                Return
            End If

            If Mode Then

                Dim data As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

                data = KazeiKbnbetsuShohizeiKbnDefault(GetDenpyoDateShiwakeAdd()  _
                                                       , If(txtKariKamokuCode.GetSelectRow Is Nothing, String.Empty, txtKariKamokuCode.GetSelectRow.YosoKbn)  _
                                                       , NullReplace.NInt(txtKariKazeiKbn.CalculateValue)  _
                                                       , txtKariInputKbn.Text  _
                                                       , txtKariZeiritsuKbn.Text  _
                                                       , txtKariSeikyuKbn.Text)

                ' A Nothing result leaves the three fields as the user typed them; otherwise all
                ' three are overwritten together.
                If data IsNot Nothing Then
                    txtKariInputKbn.Text = data.InputKbn
                    txtKariZeiritsuKbn.Text = data.ZeiritsuKbn
                    txtKariSeikyuKbn.Text = data.SeikyuKbn
                End If
            End If

            activeFocus = -1
            txtKariKazeiKbn.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分の検証終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters here: the tax defaults are taken for the new account first, then the
    ''' sub-account and department fields are cleared and disabled, and then they are enabled again
    ''' only where the new account allows it.
    ''' </summary>
    Private Sub txtkashiKamokuCode_Validated(sender As Object, e As EventArgs) Handles txtKashiKamokuCode.Validated
        Try
            If Not txtKashiKamokuCode.Modified Then
                Return
            End If

            If Mode Then
                Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetting.GetShohizeiSetting(GetDenpyoDateShiwakeAdd)

                If Not shohizeiInfo.IsMenzei Then
                    Call ShiwakeShohizeiKbnDefault(KariKashiKbn.Kashikata, CodeUpdateKbn.Kamoku)
                End If

            End If

            '科目コードが更新された時の処理を行います

            txtKashiHojoCode.Enabled = False
            ' The sub-account code, its name and the department code belong to the previous
            ' account, so they are emptied whether or not a new account was found.
            txtKashiHojoCode.Text = String.Empty
            txtKashiHojoHyojiName.Text = String.Empty
            txtKashiBumonCode.Enabled = False
            txtKashiBumonCode.Text = String.Empty


            ' With no account code, DBValue is DBNull and the sub-account field stays disabled.
            If IsDBNull(txtKashiKamokuCode.DBValue) = False Then  'DBNULL がかえるため

                If txtKashiKamokuCode.GetHojoUseKbn Then
                    txtKashiHojoCode.Enabled = True
                Else
                    txtKashiHojoCode.Enabled = False
                End If
            End If

            ' A Nothing name becomes an empty label.
            Dim kamokuNme As String = txtKashiKamokuCode.GetKamokuname
            If kamokuNme Is Nothing Then
                txtKashiKamokuHyojiName.Text = String.Empty
            Else
                txtKashiKamokuHyojiName.Text = kamokuNme
            End If

            '' 表示制御
            Dim SelectData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = txtKashiKamokuCode.GetSelectRow()
            ' The department field is enabled only when the basic settings turn on department
            ' management and the account uses departments, or the same holds for projects. For
            ' example, BumonKanriShiyoKbn True with BumonShiyoKbn False and both project flags
            ' False disables the field and jumps past SetBumonDisplayMode.
            If SelectData IsNot Nothing Then
                If basicInfoData.M_ZaiBasicInfo.Item(0).BumonKanriShiyoKbn AndAlso SelectData.BumonShiyoKbn Then
                    'はい
                ElseIf basicInfoData.M_ZaiBasicInfo.Item(0).ProjectKanriShiyoKbn AndAlso SelectData.ProjectShiyoKbn Then
                    'はい
                Else
                    txtKashiBumonCode.Enabled = False
                    GoTo KAMOKU_CHANGED_END
                End If
                ' Sets the display mode before the field becomes editable.
                SetBumonDisplayMode(txtKashiKamokuCode, txtKashiBumonCode)
                txtKashiBumonCode.Enabled = True
            Else
                txtKashiBumonCode.Enabled = False
            End If

KAMOKU_CHANGED_END:
            '' 表示制御終わり

            If Mode Then
                ' In Mode, the selected account's claim category and special-case name go to
                ' SetTokureiName; a later sub-account change replaces them.
                If SelectData IsNot Nothing Then
                    SetTokureiName(SelectData.SeikyuKbn, SelectData.TokureiName)
                End If
            End If

            activeFocus = -1
            txtKashiKamokuCode.Modified = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("貸方科目コードの検証終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Same tax refresh for a sub-account change on the Kashikata side. In Mode, the selected
    ''' sub-account row's SeikyuKbn and TokureiName are passed to SetTokureiName, replacing what the
    ''' account set.
    ''' </summary>
    Private Sub txtkashiHojoCode_Validated(sender As Object, e As EventArgs) Handles txtKashiHojoCode.Validated
        Try
            If Not txtKashiHojoCode.Modified Then
                Return
            End If

            If Mode Then

                Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetting.GetShohizeiSetting(GetDenpyoDateShiwakeAdd)

                If Not shohizeiInfo.IsMenzei Then

                    Call ShiwakeShohizeiKbnDefault(KariKashiKbn.Kashikata, CodeUpdateKbn.Hojo)

                End If

            End If

            Dim hojoName As String = txtKashiHojoCode.GetHojoName
            If hojoName Is Nothing Then
                txtKashiHojoHyojiName.Text = String.Empty
            Else
                txtKashiHojoHyojiName.Text = hojoName
            End If

            If Mode Then
                Dim SelectData As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = txtKashiHojoCode.GetSelectRow()
                If SelectData IsNot Nothing Then
                    SetTokureiName(SelectData.SeikyuKbn, SelectData.TokureiName)
                End If
            End If

            activeFocus = -1
            txtKashiHojoCode.Modified = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("貸方補助科目コードの検証終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the Kari department handler for the Kashikata side.
    ''' </summary>
    Private Sub txtKashiBumonCode_Validated(sender As Object, e As EventArgs) Handles txtKashiBumonCode.Validated
        Try
            If Not txtKashiBumonCode.Modified Then
                Exit Sub
            End If

            If Mode Then

                Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetting.GetShohizeiSetting(GetDenpyoDateShiwakeAdd)

                If Not shohizeiInfo.IsMenzei Then
                    Call ShiwakeShohizeiKbnDefault(KariKashiKbn.Kashikata, CodeUpdateKbn.Bumon)
                End If

            End If

            txtKashiBumonCode.Modified = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("貸方部門コードの検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the Kari tax-category handler, using the Kashi account row and fields.
    ''' </summary>
    Private Sub txtkashiKazeiKbn_Validated(sender As Object, e As EventArgs) Handles txtKashiKazeiKbn.Validated
        Try
            If Not txtKashiKazeiKbn.Modified Then
                Return
            End If

            If Mode Then

                Dim data As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

                data = KazeiKbnbetsuShohizeiKbnDefault(GetDenpyoDateShiwakeAdd()  _
                                                       , If(txtKashiKamokuCode.GetSelectRow Is Nothing, String.Empty, txtKashiKamokuCode.GetSelectRow.YosoKbn)  _
                                                       , NullReplace.NInt(txtKashiKazeiKbn.CalculateValue)  _
                                                       , txtKashiInputKbn.Text  _
                                                       , txtKashiZeiritsuKbn.Text  _
                                                       , txtKashiSeikyuKbn.Text)

                If data IsNot Nothing Then
                    txtKashiInputKbn.Text = data.InputKbn
                    txtKashiZeiritsuKbn.Text = data.ZeiritsuKbn
                    txtKashiSeikyuKbn.Text = data.SeikyuKbn
                End If
            End If

            activeFocus = -1
            txtKashiKazeiKbn.Modified = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("貸方課税区分の検証終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' In Mode, an amount change is passed to KingakuAreaControl.
    ''' </summary>
    Private Sub txtKingaku_Validated(sender As Object, e As EventArgs) Handles txtKingaku.Validated
        Try
            If Not txtKingaku.Modified Then
                Return
            End If

            If Mode Then

                Call KingakuAreaControl(False, True, True)

            End If

            activeFocus = -1
            txtKingaku.Modified = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("金額の検証終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Runs outside Mode as well. The tax amount is recalculated only when the control reports
    ''' IsOverWrite.
    ''' </summary>
    Private Sub txtShohizeigaku_Validated(sender As Object, e As EventArgs) Handles txtShohizeigaku.Validated
        Try
            If Not txtShohizeigaku.Modified Then
                Return
            End If

            If txtShohizeigaku.IsOverWrite Then
                CalcShohizeigaku(False, False)
            End If

            txtShohizeigaku.Modified = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("消費税額の検証終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Outside Mode, leaving the verify-settings grid calls ShtVerifySetteiTabStop.
    ''' </summary>
    Private Sub shtVerifySettei_Leave(sender As Object, e As EventArgs) Handles shtVerifySettei.Leave
        Try

            If Mode = False Then
                ShtVerifySetteiTabStop()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ベリファイする項目からフォーカスが外れる際の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The proposed text e.Result is split by Strings.StringDivide with the arguments 2 and 36. The
    ''' edit is cancelled unless the first two parts, joined by vbCrLf when the result has a line
    ''' break and joined directly otherwise, give back exactly e.Result. A result with fewer than
    ''' two parts raises an exception, which the Catch reports.
    ''' </summary>
    Private Sub txtTekiyo_TextChanging(sender As Object, e As TextChangingEventArgs) Handles txtTekiyo.TextChanging
        Try
            Dim StrVerify() As String = Strings.StringDivide(e.Result, 2, 36)
            Dim StrCheck As String
            Dim StrCheck2 As String = StrVerify(0)
            StrCheck = StrVerify(1)
            If Not e.Result.IndexOf(Environment.NewLine) = -1 Then
                If Not (StrCheck2 & vbCrLf & StrCheck).Equals(e.Result) Then
                    e.Cancel = True
                End If
            Else
                If Not (StrCheck2 + StrCheck).Equals(e.Result) Then
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力エリアの摘要で変更があった場合の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtVerifySettei_CellNotify(sender As Object, e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtVerifySettei.CellNotify
        Try

            ' チェックボックス変更
            If e.Name = CellNotifyEvents.CheckChanged Then

                ' On a checkbox change, writes the active cell's value into the notified cell.
                shtVerifySettei(e.Position.Column, e.Position.Row).Value = shtVerifySettei.ActiveCell.Value

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("チェックボックス変更の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' StrInput is read before DoEvents, so the length difference afterwards is the newly composed
    ''' text. That text is removed and the reading is tested as a shortcut. If no shortcut applies,
    ''' the text and caret are put back. Example: "ABC" becomes "ABCxy" with the caret at 5, giving
    ''' InputOverLen 2 and TmrIdx 3; the text is briefly "ABC", and it is restored to "ABCxy" with
    ''' the caret at 5.
    ''' </summary>
    Private Sub txtTekiyo_ImeEndComposition() Handles txtTekiyo.ImeEndComposition
        Try

            Dim StrInput As String = txtTekiyo.Text
            Dim StrOverInputTekiyo As String
            Dim StrOverInput As String
            Dim InputOverLen As Integer

            Dim TmrIdx As Integer
            Dim StrPostCheck As Boolean = True
            Dim NewIdx As Integer
            Dim tekiyoChenge As String

            Application.DoEvents()

            ' With no reading collected, or only a half-width or full-width space, nothing
            ' changes; Finally still clears the reading.
            If tekiyoReadString = String.Empty Then
                Exit Sub
            End If

            If tekiyoReadString = " " OrElse tekiyoReadString = "　" Then
                Exit Sub
            End If

            tekiyoChenge = txtTekiyo.Text
            NewIdx = txtTekiyo.SelectionStart
            InputOverLen = txtTekiyo.Text.Length - StrInput.Length

            ' If the text got shorter, the whole text length is used and TmrIdx is clamped at 0,
            ' so the whole text is removed for the moment.
            If InputOverLen < 0 Then
                InputOverLen = txtTekiyo.Text.Length
            End If

            TmrIdx = txtTekiyo.SelectionStart - InputOverLen
            If TmrIdx < 0 Then
                TmrIdx = 0
            End If

            StrOverInput = tekiyoChenge.Substring(TmrIdx, InputOverLen)

            StrOverInputTekiyo = ""

            StrPostCheck = True

            txtTekiyo.Text = tekiyoChenge.Remove(TmrIdx, InputOverLen)

            txtTekiyo.SelectionStart = TmrIdx

            ' The shortcut needs "+" followed by exactly one numeric character; for example, "+3"
            ' gives tokureiNo "3".
            Dim tokureiNo As String = tekiyoReadString.Substring(1)

            If tekiyoReadString.Substring(0, 1) = "+" AndAlso tokureiNo.Length > 0 AndAlso tokureiNo.Length < 2 AndAlso IsNumeric(tokureiNo) Then

                Dim data As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow

                ' If no row matches, StrPostCheck stays True and the composed text is restored.
                data = tokureiData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(row) row.TokureiNo = tokureiNo)

                If data IsNot Nothing Then

                    SetInvoiceTokurei(data.TokureiName)

                    guiTokureiGuide.DeleteGuide()

                    SetGuideScrollFunction(False)

                    StrPostCheck = False

                End If

            End If

            ' "*" replaces the summary with the previous slip's summary and puts the caret at the
            ' end.
            If tekiyoReadString = "*" Then
                txtTekiyo.Text = txtPreTekiyo.Text
                txtTekiyo.SelectionStart = txtTekiyo.Text.Length
                StrPostCheck = False
            End If

            ' "+" alone opens the special-case guide unless it is already shown. The composed text
            ' stays removed either way.
            If tekiyoReadString = "+" Then

                '既にガイドが表示されている場合は表示処理をしない
                If guiTokureiGuide.IsShowGuide = False Then
                    'ガイド表示
                    guiTokureiGuide.TargetControl = txtTekiyo
                    guiTokureiGuide.DisplayGuide()
                    SetGuideScrollFunction(True)
                End If

                StrPostCheck = False
            End If

            If StrPostCheck = True Then
                txtTekiyo.Text = tekiyoChenge
                txtTekiyo.SelectionStart = NewIdx
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("IME入力確定時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Clearing here, including after an early Exit Sub, stops readings from one
            ' composition leaking into the next.
            tekiyoReadString = String.Empty
        End Try
    End Sub

    Private Sub Furigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) Handles Furigana.ResultString
        Try
            ' Readings are appended across ResultString events until ImeEndComposition consumes
            ' them.
            tekiyoReadString &= e.ReadString
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ取得時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' On OK, takes the Code column of the first row of the first table, drops its first character
    ''' and looks up the matching special-case row. Scrolling for the guide is switched off whether
    ''' or not OK was chosen.
    ''' </summary>
    Private Sub guiTokureiGuide_GuideClose(SelectData As DataSet, IsOKClose As Boolean) Handles guiTokureiGuide.GuideClose
        Try
            If IsOKClose Then
                Dim data As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow

                data = tokureiData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(row) row.TokureiNo = CStr(SelectData.Tables(0).Rows(0)("Code")).Substring(1))

                If data IsNot Nothing Then

                    SetInvoiceTokurei(data.TokureiName)

                    guiTokureiGuide.DeleteGuide()

                End If
            End If
            SetGuideScrollFunction(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳簿のみ保存の特例ガイド終了時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the month could not be reserved for this user; every other path
    ''' reaches End Function and returns False.
    ''' </summary>
    Private Function SelectVerifyTsuki() As Boolean

        Dim shiwakeTsuki As Integer = uclVerifyTsuki.GetTsukisu
        ' Worked example: with GetTsukisu 3 and KessanTsuki 12, a non-Kessan period gives
        ' denpyoTsuki 15 and a Kessan period gives 3.
        Dim kessanAddTsuki As Integer = If(uclVerifyTsuki.KiKbn = ZaiFwConst.KiKbn.Kessan, 0, KessanTsuki)
        Dim denpyoTsuki As Integer = shiwakeTsuki + kessanAddTsuki

        ' In multi-user mode, the months already in updateTsukisu plus this month (without a
        ' duplicate) are reserved in one call. A result of 1 shows a message and returns before
        ' any data is touched.
        If ZaiFwUIUtil.IsMultiUserEnable Then
            Dim tsukiList As New List(Of Integer)
            tsukiList.AddRange(updateTsukisu)
            If tsukiList.Contains(denpyoTsuki) = False Then
                tsukiList.Add(denpyoTsuki)
            End If

            Dim gw As New ZaiFwCommonLogicGW

            If gw.UpdateGetsujiSelecterData(UserContext, tsukiList) = 1 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsukiFirst", "", "", "", "", "", "")
                Return True
            End If
        End If

        ' DataMerge runs before the data source is chosen.
        DataMerge()

        ' Months that are already updated are served from the merged in-memory data; other months
        ' are fetched from the service by period, month and ShiwakeInputKaishiTsuki.
        If updateTsukisu.Contains(denpyoTsuki) Then
            shiwakeDenpyoData = allShiwakeData
            historyData = allHistoryData
        Else

            '仕訳データの取得処理を行います。
            Dim getShiwakeResult As ZaiSwVerifyResultData

            getShiwakeResult = New Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway.ZaiSwVerifyBusinessLogicGW().GetShiwakeForTsuki(UserContext, uclVerifyTsuki.KiKbn, uclVerifyTsuki.GetSelectRow.Tsuki, basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
            shiwakeDenpyoData = getShiwakeResult.ZaiShiwakeDenpyoData
            historyData = getShiwakeResult.ZaiHistoryData

            getShiwakeResult = Nothing

        End If

        'ベリファイ対象月が変更された場合は動作モードが修正モードならキャンセルします。
        If Mode Then
            ' Cancels the edit mode because the month has changed.
            Call CancelAddMode()
        End If

        ' Verifyした結果を表示する
        verifyFromDate = TsukiFromDate()
        ' The month range is set before the clears and SetEnabledKomoku, which use it.
        verifyToDate = TsukiToDate()

        ''1.前伝票クリア
        ClearMaeDenpyo()
        ' ''2.入力エリアクリア
        ClearInputDenpyo()
        ' ''3.検証完了状態
        SetEnabledKomoku(verifyToDate)

        ' ''仕訳取得
        SelectShiwake()
        ' rowShiwakeDenpyo is filled by SelectShiwake, so the count must be read after that call.
        lblDenpyoMaisu.Text = rowShiwakeDenpyo.Length.ToString

        ''件数を表示する
        If rowShiwakeDenpyo.Length = 0 Then
            ' With no slips, the position is -1 and the month field is greyed out and locked.
            denpyoPos = -1

            txtDenpyoDateMonth.DisabledBackColor = SystemColors.Control
            txtDenpyoDateMonth.DisabledForeColor = SystemColors.GrayText
            txtDenpyoDateMonth.Enabled = False

            txtDenpyoDateMonth.ReadOnly = True
            txtPreDenpyoDateMonth.Text = String.Empty

        Else
            ' Points at the first slip and shows it as the previous slip.
            denpyoPos = 0

            Call SetMaeDenpyo()

        End If
        ' For the Kessan month, the month field is fixed to KessanTsuki and grid cell (1, 0) is
        ' unchecked and disabled; other months unlock the field when slips exist and re-enable the
        ' cell.
        Select Case CInt(uclVerifyTsuki.Value)

            Case KessanTsuki


                If rowShiwakeDenpyo.Length <> 0 Then
                    txtDenpyoDateMonth.DisabledBackColor = Color.FromArgb(230, 230, 250)
                    txtDenpyoDateMonth.DisabledForeColor = Color.FromArgb(0, 0, 0)
                    txtDenpyoDateMonth.Enabled = False

                    txtDenpyoDateMonth.ReadOnly = True
                    txtDenpyoDateMonth.Value = KessanTsuki
                    txtPreDenpyoDateMonth.Value = KessanTsuki
                End If

                shtVerifySettei.CellPosition = New Position(1, 0)
                shtVerifySettei.CellValue = False
                shtVerifySettei(1, 0).Enabled = False
            Case Else

                If rowShiwakeDenpyo.Length <> 0 Then
                    txtDenpyoDateMonth.DisabledBackColor = SystemColors.Control
                    txtDenpyoDateMonth.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(153, Byte), Integer))
                    txtDenpyoDateMonth.Enabled = True
                    txtDenpyoDateMonth.ReadOnly = False

                End If
                shtVerifySettei(1, 0).Enabled = True
        End Select
        ' Replaces the earlier SetEnabledKomoku call, using the current slip's date when a slip
        ' exists and verifyToDate otherwise.
        SetEnabledKomoku(If(CurrentShiwakeDenpyo Is Nothing, verifyToDate, CurrentShiwakeDenpyo.DenpyoDate))
    End Function

#End Region

End Class
