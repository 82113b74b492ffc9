' Maps each input control of this journal-entry form to its per-field input setting and its
' guide-display flag, then uses those settings on forward Tab or Enter moves to skip a field or
' fill it from the previous entry before moving on. Setting "2" means skip and setting "1" means
' copy from the previous entry, and both depend on the isForwardTabMove and
' isForwardTabMoveByEnter flags held by the form. A progress dialog kept in myProgress is opened
' by ShowProgress, updated by SetValueProgress and released by CloseProgress. Helpers build small
' datasets of the selected debit and credit account, sub-account and department rows, look up
' sticky-note color names and load a chosen journal dictionary into the input area.
Imports Infragistics.Win.UltraWinDataSource
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Kc.UI
Imports Jalnorex.Ixvorio.Zai.Hj.UI

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region "入力支援の初期設定部"
    ''' <summary>
    ''' Matches the control by Name against the header and line fields and returns that field's
    ''' string from the first M_ZaiInputSettei row. A non-control sender or a control not listed
    ''' here (txtKingaku, for example) gets an empty string, which IsSkip and IsKoteiCopy treat as
    ''' neither "2" nor "1".
    ''' </summary>
    Friend Function GetInputSettei(ByVal sender As Object) As String
        If Not TypeOf sender Is Control Then
            Return String.Empty
        End If

        Dim ControlName As String = CType(sender, Control).Name
        If ControlName = txtDenpyoNumber.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuDenpyoNumberInputSettei
        ElseIf ControlName = txtDenpyoDateMonth.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuMonthInputSettei
        ElseIf ControlName = txtDenpyoDateDay.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuDayInputSettei
        ElseIf ControlName = chkNaibuTorihikiKbn.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuNaibuTorihikiInputSettei
        ElseIf ControlName = uclKariKamokuCode.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKariKamokuInputSettei
        ElseIf ControlName = uclKariHojoCode.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKariHojoInputSettei
        ElseIf ControlName = uclKariBumonCode.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKariBumonInputSettei
        ElseIf ControlName = uclKariInputKbn.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKariInputKbnInputSettei
        ElseIf ControlName = uclKariZeiritsuKbn.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKariZeiritsuKbnInputSettei
        ElseIf ControlName = uclKariKazeiKbn.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKariKazeiKbnInputSettei
        ElseIf ControlName = uclKariSeikyuKbn.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKariSeikyuKbnInputSettei
        ElseIf ControlName = uclKashiKamokuCode.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiKamokuInputSettei
        ElseIf ControlName = uclKashiHojoCode.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiHojoInputSettei
        ElseIf ControlName = uclKashiBumonCode.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiBumonInputSettei
        ElseIf ControlName = uclKashiInputKbn.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiInputKbnInputSettei
        ElseIf ControlName = uclKashiZeiritsuKbn.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiZeiritsuKbnInputSettei
        ElseIf ControlName = uclKashiKazeiKbn.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiKazeiKbnInputSettei
        ElseIf ControlName = uclKashiSeikyuKbn.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiSeikyuKbnInputSettei
        ElseIf ControlName = uclTekiyo.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuTekiyoInputSettei
        ElseIf ControlName = txtKakuchoTekiyo.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKakuchoTekiyoInputSettei
        ElseIf ControlName = uclFusen.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuFusenInputSettei
        ElseIf ControlName = uclKakuninMark.Name Then
            Return InputSetteiData.M_ZaiInputSettei(0).TanitsuKakuninMarkInputSettei
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' Returns the guide-display flag from the first M_ZaiBasicInfo row. Debit and credit controls
    ''' of one kind share a flag, and all eight tax-related classification controls share
    ''' ShohizeiGuideDispKbn. Header fields and unlisted controls return False.
    ''' </summary>
    Protected Function GetGuideDispKbn(sender As Object) As Boolean
        If Not TypeOf (sender) Is System.Windows.Forms.Control Then
            Return False
        End If
        Dim ControlName As String = CType(sender, Control).Name
        If (ControlName = txtDenpyoNumber.Name) OrElse (ControlName = txtDenpyoDateMonth.Name) _
            OrElse (ControlName = txtDenpyoDateDay.Name) OrElse (ControlName = chkNaibuTorihikiKbn.Name) Then
            Return False
        ElseIf (ControlName = uclKariKamokuCode.Name) OrElse (ControlName = uclKashiKamokuCode.Name) Then
            Return Me.BasicInfoData.M_ZaiBasicInfo(0).KanjoGuideDispKbn
        ElseIf (ControlName = uclKariHojoCode.Name) OrElse (ControlName = uclKashiHojoCode.Name) Then
            Return Me.BasicInfoData.M_ZaiBasicInfo(0).HojoGuideDispKbn
        ElseIf (ControlName = uclKariBumonCode.Name) OrElse (ControlName = uclKashiBumonCode.Name) Then
            Return Me.BasicInfoData.M_ZaiBasicInfo(0).BumonGuideDispKbn
        ElseIf (ControlName = uclKariInputKbn.Name) OrElse (ControlName = uclKariZeiritsuKbn.Name) OrElse (ControlName = uclKariKazeiKbn.Name) OrElse (ControlName = uclKariSeikyuKbn.Name) OrElse (ControlName = uclKashiInputKbn.Name) OrElse _
            (ControlName = uclKashiZeiritsuKbn.Name) OrElse (ControlName = uclKashiKazeiKbn.Name) OrElse (ControlName = uclKashiSeikyuKbn.Name) Then
            Return Me.BasicInfoData.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn
        ElseIf (ControlName = txtKingaku.Name) OrElse (ControlName = uclTekiyo.Name) OrElse (ControlName = txtShohizeigaku.Name) Then
            Return Me.BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideDispKbn
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Writes the same shared flag that GetGuideDispKbn reads, so turning the guide on for
    ''' uclKariHojoCode also turns it on for uclKashiHojoCode. Header fields and unlisted controls
    ''' are ignored, so a value set for them is not stored anywhere.
    ''' </summary>
    Private Sub SetGuideDispKbn(sender As Control, val As Boolean)
        Dim ControlName As String = sender.Name
        If (ControlName = uclKariKamokuCode.Name) OrElse (ControlName = uclKashiKamokuCode.Name) Then
            Me.BasicInfoData.M_ZaiBasicInfo(0).KanjoGuideDispKbn = val
        ElseIf (ControlName = uclKariHojoCode.Name) OrElse (ControlName = uclKashiHojoCode.Name) Then
            Me.BasicInfoData.M_ZaiBasicInfo(0).HojoGuideDispKbn = val
        ElseIf (ControlName = uclKariBumonCode.Name) OrElse (ControlName = uclKashiBumonCode.Name) Then
            Me.BasicInfoData.M_ZaiBasicInfo(0).BumonGuideDispKbn = val
        ElseIf (ControlName = uclKariInputKbn.Name) OrElse (ControlName = uclKariZeiritsuKbn.Name) OrElse (ControlName = uclKariKazeiKbn.Name) OrElse (ControlName = uclKariSeikyuKbn.Name) OrElse (ControlName = uclKashiInputKbn.Name) OrElse _
            (ControlName = uclKashiZeiritsuKbn.Name) OrElse (ControlName = uclKashiKazeiKbn.Name) OrElse (ControlName = uclKashiSeikyuKbn.Name) Then
            Me.BasicInfoData.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn = val
        ElseIf (ControlName = txtKingaku.Name) OrElse (ControlName = uclTekiyo.Name) OrElse (ControlName = txtShohizeigaku.Name) Then
            Me.BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideDispKbn = val
        End If
    End Sub

    ''' <summary>
    ''' Skips only on a forward Tab move into a field set to "2". The four tax-rate and taxation
    ''' classification controls still keep focus when their tabStop flag is set. Example: setting
    ''' "2", isForwardTabMove True, sender uclKariKazeiKbn and tabStopKariKazeiKbn True returns
    ''' False, so focus stays there.
    ''' </summary>
    Private Function IsSkip(ByVal sender As Object) As Boolean
        If GetInputSettei(sender).Equals("2") AndAlso isForwardTabMove Then
            If sender Is uclKariZeiritsuKbn AndAlso Me.tabStopKariZeiritsuKbn Then
                Return False
            End If
            If sender Is uclKariKazeiKbn AndAlso Me.tabStopKariKazeiKbn Then
                Return False
            End If
            If sender Is uclKashiZeiritsuKbn AndAlso Me.tabStopKashiZeiritsuKbn Then
                Return False
            End If
            If sender Is uclKashiKazeiKbn AndAlso Me.tabStopKashiKazeiKbn Then
                Return False
            End If
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' A copy needs all four conditions: setting "1", a previous entry in PreShiwakeDenpyo, a
    ''' forward move made by Enter rather than Tab, and the Add or Insert input mode. Editing an
    ''' existing entry never copies.
    ''' </summary>
    Private Function IsKoteiCopy(ByVal sender As Object) As Boolean
        If GetInputSettei(sender).Equals("1") AndAlso Me.PreShiwakeDenpyo IsNot Nothing AndAlso isForwardTabMoveByEnter Then
            If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
                Return True
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' On a copy this writes the previous entry's NTekiyo into uclTekiyo whatever the sender is,
    ''' then moves on. If the field neither copies nor skips, both forward flags are cleared.
    ''' </summary>
    Protected Sub ExecKoteiCopySkip(ByVal sender As Object)
        If IsKoteiCopy(sender) Then
            Dim PreDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
            If PreDenpyo IsNot Nothing Then
                uclTekiyo.DBValue = PreDenpyo.NTekiyo
            End If
            ' Arguments are forward, tab-stop controls only, nested containers included and
            ' wrap-around, so focus goes to the next tab stop after the sender.
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
        ElseIf IsSkip(sender) Then
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
        Else
            ' Clearing both flags ends the forward chain. Once a field keeps focus, later fields
            ' are neither skipped nor copied until a new forward move sets the flags again.
            Me.isForwardTabMove = False
            Me.isForwardTabMoveByEnter = False
        End If
    End Sub

    ''' <summary>
    ''' Skip-only variant, for fields that never take a copy from the previous entry.
    ''' </summary>
    Private Sub ExecSkip(ByVal sender As Object)
        If IsSkip(sender) Then
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
        Else
            Me.isForwardTabMove = False
            Me.isForwardTabMoveByEnter = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the sender's value from the previous entry and then refreshes whatever depends on it.
    ''' Date parts revalidate the slip date, account codes refresh their linked fields, and
    ''' sub-accounts go through CopyKariHojo or CopyKashiHojo. Departments are copied together with
    ''' the account internal ID and then the tax classification is recalculated, passing False for
    ''' the debit side and True for the credit side.
    ''' </summary>
    Protected Sub ExecKoteiCopy(ByVal sender As Object)
        If IsKoteiCopy(sender) Then
            Dim PreDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
            ' A sender matching no branch copies nothing, but focus still advances below because
            ' IsKoteiCopy was true.
            If sender Is txtDenpyoDateMonth Then
                If PreDenpyo IsNot Nothing Then
                    txtDenpyoDateMonth.DBValue = PreDenpyo.NDenpyoMonth
                    ValidatedDenpyoDate(True, True)
                End If
            ElseIf sender Is txtDenpyoDateDay Then
                If PreDenpyo IsNot Nothing Then
                    txtDenpyoDateDay.DBValue = PreDenpyo.NDenpyoDay
                    ValidatedDenpyoDate(True, True)
                End If
            ElseIf sender Is uclKariKamokuCode Then
                If PreDenpyo IsNot Nothing Then
                    uclKariKamokuCode.DBValue = PreDenpyo.NKariKamokuCode
                    RefleshLinkByKariKamoku(True)
                End If
            ElseIf sender Is uclKariHojoCode Then
                CopyKariHojo(True)
                RefleshLinkByKariHojo(True, True)
            ElseIf sender Is uclKariBumonCode Then
                If PreDenpyo IsNot Nothing Then
                    CopyBumonCode(uclKariBumonCode, PreDenpyo.KariKamokuNaibuID, PreDenpyo.NKariBumonCode)
                    SetShohizeiKbn(False, CodeUpdateKbn.Bumon)
                End If
            ElseIf sender Is uclKashiKamokuCode Then
                If PreDenpyo IsNot Nothing Then
                    uclKashiKamokuCode.DBValue = PreDenpyo.NKashiKamokuCode
                    RefleshLinkByKashiKamoku(True)
                End If
            ElseIf sender Is uclKashiHojoCode Then
                CopyKashiHojo(True)
                RefleshLinkByKashiHojo(True, True)
            ElseIf sender Is uclKashiBumonCode Then
                If PreDenpyo IsNot Nothing Then
                    CopyBumonCode(uclKashiBumonCode, PreDenpyo.KashiKamokuNaibuID, PreDenpyo.NKashiBumonCode)
                    SetShohizeiKbn(True, CodeUpdateKbn.Bumon)
                End If
            End If
            ' Focus moves forward only after the copy and its refresh, so the next field sees the
            ' updated values.
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
        Else
            Me.isForwardTabMove = False
            Me.isForwardTabMoveByEnter = False
        End If
    End Sub
#End Region

    ''' <summary>
    ''' While the internal-transaction check box or the sticky-note control is active, every dialog
    ''' key goes to its own handler and the base class never sees it. The handler's return value
    ''' decides whether the key counts as handled.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If Me.ActiveControl Is Me.chkNaibuTorihikiKbn Then
            Return ProcessDialogKeyNaibuTorihikiKbn(keyData)
        ElseIf Me.ActiveControl Is Me.uclFusen Then
            Return ProcessDialogKeyFusen(keyData)
        End If
        Return MyBase.ProcessDialogKey(keyData)

    End Function


#Region "プログレス処理"

    ''' <summary>プログレスバー処理画面起動</summary>
    ''' <remarks>プログレスバーによる進捗状況表示</remarks>
    Protected Sub ShowProgress(isNotClosedSleep As Boolean)

        ' Each call makes a new dialog and stores it in myProgress, the instance SetValueProgress
        ' and CloseProgress act on. Maximum is 100, so values passed to SetValueProgress work as
        ' percentages.
        myProgress = New JalnorexProgressDialog
        myProgress.Title = "処理中....."
        myProgress.Message = "ただいま処理中です。" & ControlChars.CrLf & _
                             "しばらくお待ちください。"
        myProgress.TextVisible = True
        myProgress.UseTimer = True
        myProgress.Maximum = 100
        myProgress.NotClosedSleep = isNotClosedSleep
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        myProgress.Show(Me)


    End Sub

    ''' <summary>プログレスバー処理画面起動（カスタム）</summary>
    ''' <remarks>プログレスバーによる進捗状況表示</remarks>
    Protected Sub ShowProgress(Title As String, Message As String)
        ' Unlike the other overload, this one uses UseWaitMessage instead of UseTimer and starts
        ' Value at 0. It refreshes the active form so the dialog is drawn before the caller starts
        ' its work.
        Me.myProgress = New JalnorexProgressDialog
        Me.myProgress.Title = Title
        Me.myProgress.Message = Message
        Me.myProgress.TextVisible = True
        Me.myProgress.UseWaitMessage = True
        Me.myProgress.Maximum = 100
        Me.myProgress.Value = 0
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        Me.myProgress.Show(Me)
        UIUtil.RefreshActiveForm()
    End Sub


    ''' <summary>進捗バーの設定</summary>
    ''' <param name="val">進捗値</param>
    ''' <remarks>「ShowProgress」で起動したプログレス画面に処理データの進捗値を設定する</remarks>
    Protected Sub SetValueProgress(val As Integer)
        ' Calls made before ShowProgress or after CloseProgress do nothing.
        If Me.myProgress Is Nothing Then
            Exit Sub
        End If
        myProgress.Value = val
    End Sub


    ''' <summary>プログレスバー処理画面終了</summary>
    ''' <remarks>プログレス画面を閉じる</remarks>
    Protected Sub CloseProgress()

        ' Setting the field to Nothing after Close makes a second CloseProgress harmless and turns
        ' later SetValueProgress calls into no-ops.
        If Me.myProgress IsNot Nothing Then
            Me.myProgress.Close()
            Me.myProgress = Nothing
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Copies the selected debit and credit account rows into a new dataset, importing a row only
    ''' once when both sides share a KamokuNaibuID. Example: debit 100 and credit 100 give one row,
    ''' debit 100 and credit 200 give two rows, and no selection gives an empty table.
    ''' </summary>
    Private Function GetKanjoKamokuData() As ZaiKanjoKamokuData
        Dim kariKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow()
        Dim kashiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow()
        Dim result As New ZaiKanjoKamokuData
        If kariKamokuRow IsNot Nothing Then
            result.M_ZaiKanjoKamoku.ImportRow(kariKamokuRow)
        End If
        If kashiKamokuRow IsNot Nothing Then
            If kariKamokuRow IsNot Nothing Then
                If kariKamokuRow.KamokuNaibuID <> kashiKamokuRow.KamokuNaibuID Then
                    result.M_ZaiKanjoKamoku.ImportRow(kashiKamokuRow)
                End If
            Else
                result.M_ZaiKanjoKamoku.ImportRow(kashiKamokuRow)
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' Sub-account rows count as the same only when both KamokuNaibuID and HojoNaibuID match.
    ''' Example: (10, 1) on the debit side and (11, 1) on the credit side give two rows, because the
    ''' same sub-account ID sits under different accounts.
    ''' </summary>
    Private Function GetHojoKamokuData() As ZaiHojoKamokuData
        Dim kariHojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKariHojoCode.GetSelectRow()
        Dim kashiHojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKashiHojoCode.GetSelectRow()
        Dim result As New ZaiHojoKamokuData
        If kariHojoKamokuRow IsNot Nothing Then
            result.M_ZaiHojoKamoku.ImportRow(kariHojoKamokuRow)
        End If
        If kashiHojoKamokuRow IsNot Nothing Then
            If kariHojoKamokuRow IsNot Nothing Then
                If kariHojoKamokuRow.KamokuNaibuID <> kashiHojoKamokuRow.KamokuNaibuID OrElse kariHojoKamokuRow.HojoNaibuID <> kashiHojoKamokuRow.HojoNaibuID Then
                    result.M_ZaiHojoKamoku.ImportRow(kashiHojoKamokuRow)
                End If
            Else
                result.M_ZaiHojoKamoku.ImportRow(kashiHojoKamokuRow)
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' Department rows are deduplicated by BumonNaibuID alone.
    ''' </summary>
    Private Function GetBumonData() As CmmZaiKomonsakiBumonInfoData
        Dim kariBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Me.uclKariBumonCode.GetSelectRow()
        Dim kashiBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Me.uclKashiBumonCode.GetSelectRow()
        Dim result As New CmmZaiKomonsakiBumonInfoData
        If kariBumonRow IsNot Nothing Then
            result.M_CmmZaiKomonsakiBumonInfo.ImportRow(kariBumonRow)
        End If
        If kashiBumonRow IsNot Nothing Then
            If kariBumonRow IsNot Nothing Then
                If kariBumonRow.BumonNaibuID <> kashiBumonRow.BumonNaibuID Then
                    result.M_CmmZaiKomonsakiBumonInfo.ImportRow(kashiBumonRow)
                End If
            Else
                result.M_CmmZaiKomonsakiBumonInfo.ImportRow(kashiBumonRow)
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' Finds the row by the user's office ID, kbn name ID 95 and the given color code, and returns
    ''' its KbnNameItemName1. An unknown code returns an empty string.
    ''' </summary>
    Public Function GetFusenColorKbnName(fusenColorKbn As String) As String
        Dim zaiKbnNameInfoRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = Me.ShiwakeInputBaseDataHolder.FusenColorName.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID(Me.UserContext.JimushoID, 95, fusenColorKbn)
        If zaiKbnNameInfoRow Is Nothing Then
            Return String.Empty
        Else
            Return zaiKbnNameInfoRow.KbnNameItemName1
        End If
    End Function

    ''' <summary>
    ''' JishoID -1 means no dictionary was chosen, so focus just returns to the first input control.
    ''' Otherwise the dictionary's detail rows are copied into ShiwakeJishoMeisai, their count
    ''' becomes JishoInyoMaxRecodCount, stacker mode ends, the current entry is shown again with
    ''' focus on the amount, and the dictionary panels are hidden.
    ''' </summary>
    Protected Overrides Sub CallShiwakeJisho()
        If JishoID <> -1 Then
            Me.uclShiwakeJisho.SetJishoIDDBValue(JishoID)

            Dim JishoMeisai() As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = Me.uclShiwakeJisho.GetSelectRow_Meisai
            ShiwakeJishoMeisai = New VZaiShiwakeJishoMeisaiData
            ' ImportRow copies each detail row into the new table, so the loaded rows stay after
            ' the picker is reset below.
            For Each dr As DataRow In JishoMeisai
                ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.ImportRow(dr)
            Next
            JishoInyoMaxRecodCount = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count
            Me.IsJishoShiwakeStackerMode = False
            ChangeImplantGuideArea(False)
            Me.pnlBaseInput.Focus()
            ShowInputAreaByIndex(CurrentDenpyoIndex, False, True, False)
            Me.txtKingaku.Focus()

            ' The picker is cleared only after its detail rows have been copied, so reading it
            ' again would give nothing.
            Me.uclShiwakeJisho.DBValue = DBNull.Value
            Me.pnlShiwakeJisho.Visible = False
            Me.pnlShiwakeStacker.Visible = False
            ' SF2 is labeled for skipping the quoted entry only when the "VerR07" option licence
            ' is present. Otherwise it is cleared, and SF3 is always cleared here.
            If IsOptionLicence("VerR07") Then
                SetFunction(FunctionType.SF2Key, "引用スキップ")
            Else
                ClearFunction(FunctionType.SF2Key)
            End If
            ClearFunction(FunctionType.SF3Key)
        Else
            SelectFirstInputControl()
        End If
    End Sub


End Class
