' Builds one-row journal datasets from the entry form's input area and passes them, with the
' form's tax-category, tax-rate, account and client datasets, to ZaiFw2ShohizeiKbnLogicGW to check
' tax categories, pick default tax categories and split out tax. CalcShohizeigaku writes the split
' result back into the tax-category, tax-amount and tax-exclusive amount boxes. The file also
' builds the DataView row filter from the period selector and chooses the control that gets focus
' first from the input settings. It locks the input panel around a single fixed-item control and
' unlocks it again, and both steps share FixKomokuTargetControl and the function-key labels with
' the rest of the class.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

    ''' <summary>
    ''' Seeds a new row with the office and client internal IDs and serial number 0, fills it from
    ''' the input area, and returns the gateway's integer check result unchanged; isAllCheck is
    ''' passed straight through.
    ''' </summary>
    Protected Function CallKazeiKbnErrCheckLogic(Optional ByVal isAllCheck As Boolean = False) As Integer
        Dim kazeiKbnErrCheckInput As ZaiFw2ShiwakeKazeiKbnErrCheckInputData = New ZaiFw2ShiwakeKazeiKbnErrCheckInputData()
        kazeiKbnErrCheckInput.CShiwakeDs = New ZaiShiwakeDenpyoData()
        Dim row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = kazeiKbnErrCheckInput.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        row.JimushoID = UserContext.JimushoID
        row.NaibuID = UserContext.Komonsaki.NaibuID
        row.SerialNumber = 0
        ' The row returned here replaces the local reference, so the row added to the dataset
        ' below is whatever GetInputAreaShiwakeDenpyo returns.
        row = Me.GetInputAreaShiwakeDenpyo(row)
        ' Tax settings are chosen by the entry date, or by ValidDate when the date is empty, so
        ' UseBeforeTermNewTax follows the rules in force on that day.
        Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(If(row.IsDenpyoDateNull(), ValidDate, row.DenpyoDate))
        kazeiKbnErrCheckInput.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
        kazeiKbnErrCheckInput.KazeiKbnDs = Me.KazeiKbnData
        kazeiKbnErrCheckInput.KazeiKbnSetteiDs = Me.KazeiKbnSetteiData
        kazeiKbnErrCheckInput.ZeiritsuDs = Me.ZeiritsuData
        kazeiKbnErrCheckInput.ShoriKbn = 0
        kazeiKbnErrCheckInput.UseBeforeTermNewTax = shohizeiInfo.UseBeforeTermNewTax
        Dim kanjoKamok As ZaiKanjoKamokuData = Me.GetKanjoKamokuData()
        Dim hojoKamok As ZaiHojoKamokuData = Me.GetHojoKamokuData()
        Dim logicGw As ZaiFw2ShohizeiKbnLogicGW = New ZaiFw2ShohizeiKbnLogicGW()
        Return logicGw.IsShiwakeKazeiKbnErrorDBLess2(Me.UserContext, kazeiKbnErrCheckInput, Me.KariukeShohizeiNaibuID, Me.KaribaraiShohizeiNaibuID, Me.YosoShikibetsuShohizeiKbnData, kanjoKamok, hojoKamok, Me.KomonsakiInfoData, Me.KomonsakiEarlyShohizeiInfo, Me.BasicInfoData, Nothing, isAllCheck)
    End Function

    ''' <summary>
    ''' Gets default tax categories for the current entry; mode picks the side that keeps its
    ''' accounts, and any mode other than KarikataOnly or KashikataOnly sends both sides as entered.
    ''' </summary>
    Protected Function CallShohizeiKbnDefault(ByVal mode As ShohizeiKbnDefaultMode) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        Dim shiwakeDenpyoDs As ZaiShiwakeDenpyoData = New ZaiShiwakeDenpyoData()
        Dim row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = shiwakeDenpyoDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        row.JimushoID = UserContext.JimushoID
        row.NaibuID = UserContext.Komonsaki.NaibuID
        row.SerialNumber = 0
        row = Me.GetInputAreaShiwakeDenpyo(row)
        ' The overwrite runs after the input area is copied. With KarikataOnly the credit account
        ' and sub-account IDs become -1, and KashikataOnly does the same to the debit side.
        ' Department IDs are left as entered in both cases.
        If mode = ShohizeiKbnDefaultMode.KarikataOnly Then
            row.KashiKamokuNaibuID = -1
            row.KashiHojoNaibuID = -1
        ElseIf mode = ShohizeiKbnDefaultMode.KashikataOnly Then
            row.KariKamokuNaibuID = -1
            row.KariHojoNaibuID = -1
        End If

        Dim defaultSetteiInputData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData = New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData()
        defaultSetteiInputData.CShiwakeDs = shiwakeDenpyoDs
        defaultSetteiInputData.KomonsakiInfoDs = Me.KomonsakiInfoData
        defaultSetteiInputData.KazeiKbnDs = Me.KazeiKbnData
        defaultSetteiInputData.KazeiKbnSetteiDs = Me.KazeiKbnSetteiData
        defaultSetteiInputData.BasicInfoDs = Me.BasicInfoData
        shiwakeDenpyoDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
        Dim kanjoKamok As ZaiKanjoKamokuData = Me.GetKanjoKamokuData()
        Dim hojoKamok As ZaiHojoKamokuData = Me.GetHojoKamokuData()
        Dim bumonInfoDs As CmmZaiKomonsakiBumonInfoData = Me.GetBumonData()
        Dim logicGw As ZaiFw2ShohizeiKbnLogicGW = New ZaiFw2ShohizeiKbnLogicGW()
        ' This call takes FwkZeiritsuData, while the error check above takes ZeiritsuData.
        Return logicGw.GetShiwakeShohizeiKbnDefaultDBLess2(Me.UserContext, defaultSetteiInputData, Me.KariukeShohizeiNaibuID, Me.KaribaraiShohizeiNaibuID, Me.YosoShikibetsuShohizeiKbnData, kanjoKamok, hojoKamok, bumonInfoDs, Me.KomonsakiEarlyShohizeiInfo, Me.FwkZeiritsuData)
    End Function

    ''' <summary>
    ''' Gets a default tax category from values the caller passes in rather than from the input
    ''' area, adding the form's KazeiKbnData and KiKbn with ShoriKbn fixed at "0".
    ''' </summary>
    Private Function CallKazeiKbnBetsuShohizeiKbnDefault(ByVal denpyoDate As Date, ByVal yosoKbn As String, ByVal inputKbn As String, ByVal zeiritsuKbn As String, ByVal kazeiKbn As Integer, ByVal seikyuKbn As String) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
        Dim inputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData = New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData()
        inputData.KazeiKbnDs = Me.KazeiKbnData
        inputData.ShoriKbn = "0"
        inputData.InputKbn = inputKbn
        inputData.ZeiritsuKbn = zeiritsuKbn
        inputData.KazeiKbn = kazeiKbn
        inputData.SeikyuKbn = seikyuKbn
        inputData.KiKbn = Me.KiKbn
        Dim logicGw As ZaiFw2ShohizeiKbnLogicGW = New ZaiFw2ShohizeiKbnLogicGW()
        Return logicGw.GetKazeiKbnbetsuShohizeiKbnDefault(Me.UserContext, inputData, denpyoDate, Me.KomonsakiInfoData, Me.KomonsakiEarlyShohizeiInfo, Me.BasicInfoData, yosoKbn)
    End Function

    ''' <summary>
    ''' Runs the tax split without reading the input area's row directly. With isKakunin True, the
    ''' first result row's debit and credit amounts and provisional received and paid tax are saved
    ''' into fields before the controls are updated.
    ''' </summary>
    Friend Sub CalcShohizeigaku(Optional ByVal isKakunin As Boolean = False)
        Dim result As ZaiFw2ZeigakuShiwakeBunriOutputData = Me.CallZeigakuShiwakeBunri(False, Nothing)
        If isKakunin Then
            ' This reads index 0 and so expects the split result to hold at least one row.
            Dim row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = result.CShiwakeDs.M_ZaiShiwakeDenpyo(0)
            Me.kariHasseigaku = row.KariHasseigaku
            Me.kariKariUkeShohizei = row.KariKariUkeShohizei
            Me.kariKariBaraiShohizei = row.KariKariBaraiShohizei
            Me.kashiHasseigaku = row.KashiHasseigaku
            Me.kashiKariUkeShohizei = row.KashiKariUkeShohizei
            Me.kashiKariBaraiShohizei = row.KashiKariBaraiShohizei
        End If

        If result.BunriKbn Then
            txtShohizeiKbn.Text = result.HanteiKbn
            ' The tax box is refreshed only if it is view-only, or overwrite is allowed but not
            ' used, or overwrite is off and the box is empty. For example, with UseOverWrite True
            ' and IsOverWrite True, a typed tax amount stays.
            If txtShohizeigaku.ViewOnly OrElse (txtShohizeigaku.UseOverWrite AndAlso Not txtShohizeigaku.IsOverWrite) OrElse (Not txtShohizeigaku.UseOverWrite AndAlso txtShohizeigaku.Text = String.Empty) Then
                ' Row 0 carries the amount shown as tax-exclusive and row 1 carries the tax. When
                ' row 0's amount is 0 the box is cleared, and in that case row 1 is never read.
                If result.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku = 0 Then
                    txtShohizeigaku.Clear()
                Else
                    txtShohizeigaku.CalculateValue = result.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku
                End If
            End If

            If txtZeinukiKingaku.Visible Then txtZeinukiKingaku.CalculateValue = result.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku
        Else
            ' With no split both boxes are cleared, and txtZeinukiKingaku keeps whatever value it
            ' last had.
            txtShohizeiKbn.Clear()
            txtShohizeigaku.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Applies CreateFilter's expression and then sets CurrentDenpyoIndex and the scrollbar maximum
    ''' to the filtered count, so those two steps must follow the RowFilter assignment.
    ''' </summary>
    Friend Sub FilterShiwakeDataView()
        Dim rowFilter As StringBuilder = Me.CreateFilter()
        ' Deleted entries are filtered out unless DelDenpyoDispKbn in the first basic-info row
        ' allows them to be shown.
        If Not Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then rowFilter.Append(" AND DeleteKbn = False")
        ShiwakeDataView.RowFilter = rowFilter.ToString()
        Me.CurrentDenpyoIndex = ShiwakeDataView.Count
        vsbDenpyoIchiran.Maximum = ShiwakeDataView.Count
    End Sub

    ''' <summary>
    ''' Starts with an inclusive DenpyoDate range from the selector's start date at 00:00:00 to its
    ''' end date at 23:59:59 and then adds a KessanKbn condition. It returns the StringBuilder so
    ''' callers can append more clauses.
    ''' </summary>
    Friend Function CreateFilter() As StringBuilder
        Dim rowFilter As StringBuilder = New StringBuilder($"'{GetGetsujiSelectorFromDate().ToString("yyyy/MM/dd 00:00:00")}' <= DenpyoDate AND DenpyoDate <= '{GetGetsujiSelectorToDate().ToString("yyyy/MM/dd 23:59:59")}'")
        ' Getsuji mode: with button 13 off only '0' and '1' pass; with FromTsuki and ToTsuki both
        ' 13 only '2' passes; otherwise all three pass. GetsujiKessan follows the same pattern
        ' with '1' and '2'. Nenji ignores the button state, and any other combo item keeps only
        ' the date range.
        If Me.GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringGetsuji) Then
            If Not Me.GetsujiSelector1.Button13SelectState Then
                rowFilter.Append(" AND (KessanKbn = '0' OR KessanKbn = '1')")
            ElseIf Me.FromTsuki.Equals(13) AndAlso Me.ToTsuki.Equals(13) Then
                rowFilter.Append(" AND KessanKbn = '2'")
            Else
                rowFilter.Append(" AND (KessanKbn = '0' OR KessanKbn = '1' OR KessanKbn = '2')")
            End If
        ElseIf Me.GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringGetsujiKessan) Then
            If Not Me.GetsujiSelector1.Button13SelectState Then
                rowFilter.Append(" AND KessanKbn = '1'")
            ElseIf Me.FromTsuki.Equals(13) AndAlso Me.ToTsuki.Equals(13) Then
                rowFilter.Append(" AND KessanKbn = '2'")
            Else
                rowFilter.Append(" AND (KessanKbn = '1' OR KessanKbn = '2')")
            End If
        ElseIf Me.GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringNenji) Then
            If Me.FromTsuki.Equals(13) AndAlso Me.ToTsuki.Equals(13) Then
                rowFilter.Append(" AND KessanKbn = '2'")
            Else
                rowFilter.Append(" AND (KessanKbn = '0' OR KessanKbn = '1' OR KessanKbn = '2')")
            End If
        End If

        Return rowFilter
    End Function

    ''' <summary>
    ''' Amount comes first when JishoInyoKbn is set and the fixed control comes first when an item
    ''' is fixed. Otherwise Add and Insert use GetFirstTenyuryokuControl, while Edit and Reference
    ''' go to the number box if its setting is "0" and to the month box if not. Function keys are
    ''' reset in every case.
    ''' </summary>
    Protected Overrides Sub SelectFirstInputControl()
        If Me.JishoInyoKbn Then
            txtKingaku.Focus()
        ElseIf Not Me.FixKomokuKbn Then
            If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
                Dim tar As Control = Me.GetFirstTenyuryokuControl()
                tar.Select()
                tar.Focus()
            ElseIf Me.CurrentInputAreaMode = InputAreaMode.Edit OrElse Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                If Me.GetInputSettei(txtDenpyoNumber).Equals("0") Then
                    txtDenpyoNumber.Select()
                Else
                    ' If the month box is already active, focus moves to btnBaseAffirmation first
                    ' so that the next Select enters the month box again.
                    If Me.ActiveControl Is txtDenpyoDateMonth Then btnBaseAffirmation.Select()
                    txtDenpyoDateMonth.Select()
                End If
            End If
        Else
            FixKomokuTargetControl.Select()
        End If

        InitFunctionKey()
    End Sub

    ''' <summary>
    ''' Checks the first input-settings row in order (number, month, day, internal transaction, then
    ''' the debit fields, then the credit fields) and returns the first control whose setting is
    ''' "0", or txtKingaku if none is. Sub-account and department boxes are skipped when disabled.
    ''' Rate and taxation boxes also count when their tabStop flag is set. For example, with number
    ''' and month both "1" but an empty month box, the month box is returned.
    ''' </summary>
    Friend Function GetFirstTenyuryokuControl() As Control
        Dim inputSettei As ZaiInputSetteiData.M_ZaiInputSetteiRow = Me.InputSetteiData.M_ZaiInputSettei(0)
        If "0".Equals(inputSettei.TanitsuDenpyoNumberInputSettei) Then
            Return txtDenpyoNumber
        ElseIf "0".Equals(inputSettei.TanitsuMonthInputSettei) OrElse txtDenpyoDateMonth.DBValue Is DBNull.Value Then
            Return txtDenpyoDateMonth
        ElseIf "0".Equals(inputSettei.TanitsuDayInputSettei) Then
            Return txtDenpyoDateDay
        ElseIf "0".Equals(inputSettei.TanitsuNaibuTorihikiInputSettei) Then
            Return chkNaibuTorihikiKbn
        ElseIf "0".Equals(inputSettei.TanitsuKariKamokuInputSettei) Then
            Return uclKariKamokuCode
        ElseIf "0".Equals(inputSettei.TanitsuKariHojoInputSettei) AndAlso uclKariHojoCode.Enabled Then
            Return uclKariHojoCode
        ElseIf "0".Equals(inputSettei.TanitsuKariBumonInputSettei) AndAlso uclKariBumonCode.Enabled Then
            Return uclKariBumonCode
        ElseIf "0".Equals(inputSettei.TanitsuKariInputKbnInputSettei) Then
            Return uclKariInputKbn
        ElseIf "0".Equals(inputSettei.TanitsuKariZeiritsuKbnInputSettei) OrElse Me.tabStopKariZeiritsuKbn Then
            Return uclKariZeiritsuKbn
        ElseIf "0".Equals(inputSettei.TanitsuKariKazeiKbnInputSettei) OrElse Me.tabStopKariKazeiKbn Then
            Return uclKariKazeiKbn
        ElseIf "0".Equals(inputSettei.TanitsuKariSeikyuKbnInputSettei) Then
            Return uclKariSeikyuKbn
        ElseIf "0".Equals(inputSettei.TanitsuKashiKamokuInputSettei) Then
            Return uclKashiKamokuCode
        ElseIf "0".Equals(inputSettei.TanitsuKashiHojoInputSettei) AndAlso uclKashiHojoCode.Enabled Then
            Return uclKashiHojoCode
        ElseIf "0".Equals(inputSettei.TanitsuKashiBumonInputSettei) AndAlso uclKashiBumonCode.Enabled Then
            Return uclKashiBumonCode
        ElseIf "0".Equals(inputSettei.TanitsuKashiInputKbnInputSettei) Then
            Return uclKashiInputKbn
        ElseIf "0".Equals(inputSettei.TanitsuKashiZeiritsuKbnInputSettei) OrElse Me.tabStopKashiZeiritsuKbn Then
            Return uclKashiZeiritsuKbn
        ElseIf "0".Equals(inputSettei.TanitsuKashiKazeiKbnInputSettei) OrElse Me.tabStopKashiKazeiKbn Then
            Return uclKashiKazeiKbn
        ElseIf "0".Equals(inputSettei.TanitsuKashiSeikyuKbnInputSettei) Then
            Return Me.uclKashiSeikyuKbn
        Else
            Return Me.txtKingaku
        End If
    End Function

    ''' <summary>
    ''' Re-enables every panel control except the fixed target, which SetUpFixKomoku never disabled.
    ''' It then clears the target, resets the input area, refreshes the additional info and the
    ''' account links, and recomputes the SF5 and F5 labels.
    ''' </summary>
    Protected Overrides Sub ReleaseFixKomoku()
        For Each con As Control In Me.pnlInputArea.Controls
            If con IsNot Me.FixKomokuTargetControl Then con.Enabled = True
        Next

        Me.FixKomokuTargetControl = Nothing
        Me.ReSetInputArea(True)
        If Me.CurrentShiwakeDenpyo IsNot Nothing Then SetAdditionalInfoControl(Me.CurrentShiwakeDenpyo.SerialNumber, Me.lblAdditionalInfoInput)
        Me.RefleshLinkByKariKamoku(False)
        Me.RefleshLinkByKashiKamoku(False)
        Me.SetActiveControlBackColor()
        ' SF5 is left alone on the number box. Elsewhere it shows the release label when the
        ' active control's setting is "1" and the fix/copy label otherwise.
        If Me.ActiveControl IsNot txtDenpyoNumber Then
            If Me.GetInputSettei(Me.ActiveControl).Equals("1") Then
                Me.SetFunction(FunctionType.SF5Key, SF5KeyDispRelease)
            Else
                Me.SetFunction(FunctionType.SF5Key, SF5KeyDispFixCopy)
            End If
        End If

        ' F5 is cleared when IsSelectedNoKakuteiTsuki is False. Outside Add and Insert it shows
        ' the recovery label for a deleted entry and an empty label otherwise, and in Add and
        ' Insert it is left unchanged.
        If Not Me.IsSelectedNoKakuteiTsuki() Then
            Me.ClearFunction(FunctionType.F5Key)
        ElseIf Me.CurrentInputAreaMode <> InputAreaMode.Add AndAlso Me.CurrentInputAreaMode <> InputAreaMode.Insert Then
            If Me.CurrentShiwakeDenpyo IsNot Nothing AndAlso Me.CurrentShiwakeDenpyo.DeleteKbn Then
                Me.SetFunction(FunctionType.F5Key, F5KeyDispRecovery)
            Else
                Me.SetFunction(FunctionType.F5Key, String.Empty)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Disables every other panel control, recolours the internal-transaction box and checkbox to
    ''' the form colour or SystemColors.Control, records the target and clears F5 and SF5. SF8 is
    ''' cleared only when the runtime type is exactly frmZaiSwZaimu2Input, not a subclass of it.
    ''' </summary>
    Protected Overrides Sub SetUpFixKomoku(ByVal targetCtrl As Control)
        For Each con As Control In Me.pnlInputArea.Controls
            If con IsNot targetCtrl Then con.Enabled = False
        Next

        If Me.isFormColorChange Then
            linNaibuTorihikiKbnBox.BackColor = Me.formBackColor
            chkNaibuTorihikiKbn.BackColor = Me.formBackColor
        Else
            linNaibuTorihikiKbnBox.BackColor = SystemColors.Control
            chkNaibuTorihikiKbn.BackColor = SystemColors.Control
        End If

        Me.FixKomokuTargetControl = targetCtrl
        Me.SetActiveControlBackColor()
        Me.ClearFunction(FunctionType.F5Key)
        Me.ClearFunction(FunctionType.SF5Key)
        If Me.[GetType]() Is GetType(frmZaiSwZaimu2Input) Then Me.ClearFunction(FunctionType.SF8Key)
    End Sub

    ''' <summary>
    ''' When visibility changes, the new value is stored and the sheet is rebound with redraw off,
    ''' so it repaints once, and the stacker guide is cancelled. When visibility is unchanged, the
    ''' guide is cancelled only if a saved stacker guide differs from the current one.
    ''' </summary>
    Protected Overrides Sub ChangeImplantGuideArea(ByVal isVisible As Boolean)
        If Not Me.UseImplantGuideArea.Equals(isVisible) Then
            Me.SetSheetRedraw(False)
            Me.UseImplantGuideArea = isVisible
            Me.ReBindShiwakeDenpyo(True)
            Me.SetSheetRedraw(True)
            Me.CancelShiwakeStackerGuide()
        ElseIf Me.StackerBeforeImplantGuide IsNot Nothing AndAlso Me.CurrentImplantGuide IsNot Me.StackerBeforeImplantGuide Then
            Me.CancelShiwakeStackerGuide()
        End If
    End Sub

    ''' <summary>
    ''' Copies each N-prefixed column from the tannitsu row into the given journal row and returns
    ''' that same row. Columns without the prefix are not touched, so a new N column must be added
    ''' here to be carried over.
    ''' </summary>
    Private Function ConvertTannitsuRowToShiwakeRow(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        rowShiwake.NJimushoID = rowTannitsu.NJimushoID
        rowShiwake.NNaibuID = rowTannitsu.NNaibuID
        rowShiwake.NSerialNumber = rowTannitsu.NSerialNumber
        rowShiwake.NDeleteKbn = rowTannitsu.NDeleteKbn
        rowShiwake.NKessanKbn = rowTannitsu.NKessanKbn
        rowShiwake.NNaibuTorihikiKbn = rowTannitsu.NNaibuTorihikiKbn
        rowShiwake.NInputSortNumber = rowTannitsu.NInputSortNumber
        rowShiwake.NDenpyoNumber = rowTannitsu.NDenpyoNumber
        rowShiwake.NDenpyoDate = rowTannitsu.NDenpyoDate
        rowShiwake.NKariKamokuNaibuID = rowTannitsu.NKariKamokuNaibuID
        rowShiwake.NKariHojoNaibuID = rowTannitsu.NKariHojoNaibuID
        rowShiwake.NKariBumonNaibuID = rowTannitsu.NKariBumonNaibuID
        rowShiwake.NKariInputKbn = rowTannitsu.NKariInputKbn
        rowShiwake.NKariZeiritsuKbn = rowTannitsu.NKariZeiritsuKbn
        rowShiwake.NKariKazeiKbn = rowTannitsu.NKariKazeiKbn
        rowShiwake.NKariSeikyuKbn = rowTannitsu.NKariSeikyuKbn
        rowShiwake.NKashiKamokuNaibuID = rowTannitsu.NKashiKamokuNaibuID
        rowShiwake.NKashiHojoNaibuID = rowTannitsu.NKashiHojoNaibuID
        rowShiwake.NKashiBumonNaibuID = rowTannitsu.NKashiBumonNaibuID
        rowShiwake.NKashiInputKbn = rowTannitsu.NKashiInputKbn
        rowShiwake.NKashiZeiritsuKbn = rowTannitsu.NKashiZeiritsuKbn
        rowShiwake.NKashiKazeiKbn = rowTannitsu.NKashiKazeiKbn
        rowShiwake.NKashiSeikyuKbn = rowTannitsu.NKashiSeikyuKbn
        rowShiwake.NKingaku = rowTannitsu.NKingaku
        rowShiwake.NTekiyo = rowTannitsu.NTekiyo
        rowShiwake.NKakuninMarkNaibuID = rowTannitsu.NKakuninMarkNaibuID
        rowShiwake.NInputStyleKbn = rowTannitsu.NInputStyleKbn
        rowShiwake.NModeKbn = rowTannitsu.NModeKbn
        rowShiwake.NTokureiName = rowTannitsu.NTokureiName
        rowShiwake.NIsZeigakuOverWrite = rowTannitsu.NIsZeigakuOverWrite
        rowShiwake.NIsZeigakuDenpyoOmit = rowTannitsu.NIsZeigakuDenpyoOmit
        Return rowShiwake
    End Function
End Class
