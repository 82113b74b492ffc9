' Sets up and checks one journal entry on the debit (Kari) and credit (Kashi) input screen. It
' applies tax classification defaults when an account, sub account or department changes, and
' assigns voucher numbers either locally or through a logic gateway. It also validates the voucher
' date, detects whether the input area differs from the current entry, and prepares the input for
' the separate tax calculation. The methods share form state: UserContext,
' PreShiwakeDenpyoNoDelete, CurrentShiwakeDenpyo, SeikyuKbnData and the basic-info datasets.
' ValidatedDenpyoDate stores ValidDate, and CallZeigakuShiwakeBunri falls back on ValidDate when
' the entry has no date, so the date should be validated before tax is calculated.
Imports jalnorex.Ixvorio.framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports jalnorex.Ixvorio.zai.fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

#Region "メンバ変数"


#Region "貸借科目タブONOFF用変数"
#End Region

#End Region

#Region "貸方消費税区分のデフォルトを取得"

    ''' <summary>
    ''' 貸方消費税区分のデフォルトを取得
    ''' </summary>
    ''' <param name="updateKbn"></param>
    ''' <remarks></remarks>
    Private Sub SetKashiDefultShohizeiKbn(ByVal updateKbn As CodeUpdateKbn)
        ' Fetched in KariKashi mode; the same result also supplies the debit values restored at
        ' the end of this method, not only the credit ones.
        Dim defaultData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)

        ' The result is a bit mask. The credit defaults are applied on an account change or while
        ' the kashiShohizeiKbnError bit is set, as on the debit side.
        Dim KzeiKbnErrCheck As Integer = CallKazeiKbnErrCheckLogic(True)

        ' ガイドから行を取得
        Dim selectKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim selectHojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        ' Either row can be Nothing when the guide has no selection; every later use checks for
        ' Nothing first.
        selectKanjoKamokuRow = uclKashiKamokuCode.GetSelectRow
        selectHojoKamokuRow = uclKashiHojoCode.GetSelectRow

        If updateKbn = CodeUpdateKbn.Kamoku OrElse (KzeiKbnErrCheck And kashiShohizeiKbnError) <> 0 Then
            ' Defaults are skipped only for a sub-account change with both rows present where the
            ' sub account has its own KazeiKbn (and the account's KazeiKbn is not 99), or has no
            ' KazeiKbn and SeikyuKbn "2". Example: a sub account with a null KazeiKbn and
            ' SeikyuKbn "2" keeps the current credit values; the same sub account under an account
            ' change is overwritten.
            If updateKbn <> CodeUpdateKbn.Hojo OrElse selectKanjoKamokuRow Is Nothing OrElse selectHojoKamokuRow Is Nothing _
                OrElse (selectHojoKamokuRow.IsKazeiKbnNull AndAlso selectHojoKamokuRow.SeikyuKbn <> "2") OrElse (selectKanjoKamokuRow.KazeiKbn = 99 AndAlso selectHojoKamokuRow.IsKazeiKbnNull = False) Then


                uclKashiInputKbn.DBValue = defaultData.KashiInputKbn
                uclKashiZeiritsuKbn.DBValue = defaultData.KashiZeiritsuKbn
                uclKashiKazeiKbn.DBValue = defaultData.KashiKazeiKbn
                uclKashiSeikyuKbn.DBValue = defaultData.KashiSeikyuKbn


                ' Tab-stop flags are taken from the same default result, so they stay consistent
                ' with the values just written.
                Me.tabStopKashiZeiritsuKbn = defaultData.KashiZeiritsuKbnTabStopKbn
                Me.tabStopKashiKazeiKbn = defaultData.KashiKazeiKbnTabStopKbn
            End If
            ' Runs even when the inner defaults were skipped, so the colour always reflects the
            ' current SeikyuKbn.
            SetSeikyuKbnBackColor(uclKashiSeikyuKbn, "")
        Else
            ' Reached on any other change with the credit error bit clear. Only the SeikyuKbn
            ' is reset, and only for a sub-account change whose sub account has a SeikyuKbn other
            ' than "2".
            If updateKbn = CodeUpdateKbn.Hojo AndAlso Not selectKanjoKamokuRow Is Nothing AndAlso Not selectHojoKamokuRow Is Nothing AndAlso Not selectHojoKamokuRow.IsSeikyuKbnNull AndAlso selectHojoKamokuRow.SeikyuKbn <> "2" Then
                uclKashiSeikyuKbn.DBValue = defaultData.KashiSeikyuKbn
                SetSeikyuKbnBackColor(uclKashiSeikyuKbn, "")
            ElseIf (updateKbn = CodeUpdateKbn.Bumon) AndAlso (KomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).KazeiKbn.Equals("1")) AndAlso (KomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).JigyobunruiKbn) AndAlso (BasicInfoData.M_ZaiBasicInfo.Item(0).JigyobunruiHohoKbn.Equals("1")) _
                AndAlso (Not uclKashiInputKbn.DBValue.Equals("0")) AndAlso (defaultData.KashiKazeiKbn >= 10 AndAlso defaultData.KashiKazeiKbn <= 29) Then
                ' A department change updates only the credit KazeiKbn and its tab stop. It needs
                ' client KazeiKbn "1", JigyobunruiKbn set, basic-info JigyobunruiHohoKbn "1", a
                ' credit InputKbn other than "0" and a default KazeiKbn of 10 to 29 inclusive;
                ' e.g. a default of 15 is applied, 30 is not.
                uclKashiKazeiKbn.DBValue = defaultData.KashiKazeiKbn
                Me.tabStopKashiKazeiKbn = defaultData.KashiKazeiKbnTabStopKbn
            End If
        End If


        '補助コードがある場合の摘要処理
        If updateKbn = CodeUpdateKbn.Kamoku AndAlso selectKanjoKamokuRow IsNot Nothing Then
            ' On an account change, an account whose SeikyuKbn maps to ControlKbn "1" and has a
            ' non-empty TokureiName overwrites the extended summary text.
            Dim SeikyuKbnData As ZaiFwSeikyuKbnData = GetSeikyuKbnData(selectKanjoKamokuRow.SeikyuKbn)
            If SeikyuKbnData IsNot Nothing Then
                If SeikyuKbnData.ControlKbn = "1" Then
                    If selectKanjoKamokuRow.TokureiName <> String.Empty Then
                        txtKakuchoTekiyo.Text = selectKanjoKamokuRow.TokureiName
                    End If
                End If
            End If
        End If

        ' Same rule for the sub account. Kamoku and Hojo are different update kinds, so at most
        ' one of these two blocks runs per call.
        If updateKbn = CodeUpdateKbn.Hojo AndAlso selectHojoKamokuRow IsNot Nothing Then
            Dim SeikyuKbnData As ZaiFwSeikyuKbnData = GetSeikyuKbnData(selectHojoKamokuRow.SeikyuKbn)
            If SeikyuKbnData IsNot Nothing Then
                If SeikyuKbnData.ControlKbn = "1" Then
                    If selectHojoKamokuRow.TokureiName <> String.Empty Then
                        txtKakuchoTekiyo.Text = selectHojoKamokuRow.TokureiName
                    End If
                End If
            End If
        End If

        '新規か挿入の場合はデフォルト値に戻す
        If CurrentInputAreaMode = InputAreaMode.Add OrElse CurrentInputAreaMode = InputAreaMode.Insert Then
            ' Debit values are restored only in Add or Insert mode and only when a debit account
            ' is chosen, which GetKamokuNaibuID reports as something other than -1.
            If uclKariKamokuCode.GetKamokuNaibuID <> -1 Then
                ' Debit-only defaults act as the baseline. A debit field is replaced only if it is
                ' empty or still equals this baseline, so a value the user typed survives. The
                ' replacement comes from defaultData (KariKashi mode).
                Dim defaultShiwake As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KarikataOnly)
                Dim bolKariInputKbnChange As Boolean = False
                ' Example: baseline KariInputKbn "1" with "1" on screen is replaced by
                ' defaultData.KariInputKbn; if that value is "0", the flag below is raised.
                If uclKariInputKbn.DBValue Is DBNull.Value OrElse defaultShiwake.KariInputKbn.Equals(NStr(uclKariInputKbn.DBValue)) Then
                    uclKariInputKbn.DBValue = defaultData.KariInputKbn
                    If defaultData.KariInputKbn.Equals("0") Then
                        bolKariInputKbnChange = True
                    End If
                End If

                If uclKariZeiritsuKbn.DBValue Is DBNull.Value OrElse defaultShiwake.KariZeiritsuKbn.Equals(NStr(uclKariZeiritsuKbn.DBValue)) Then
                    uclKariZeiritsuKbn.DBValue = defaultData.KariZeiritsuKbn
                    Me.tabStopKariZeiritsuKbn = defaultData.KariZeiritsuKbnTabStopKbn
                End If

                ' When KazeiKbn itself is reset to the default, the flag is cleared so the
                ' SeikyuKbn "2" fallback further down does not apply.
                If uclKariKazeiKbn.DBValue Is DBNull.Value OrElse defaultShiwake.KariKazeiKbn = NInt(uclKariKazeiKbn.DBValue) Then
                    uclKariKazeiKbn.DBValue = defaultData.KariKazeiKbn
                    Me.tabStopKariKazeiKbn = defaultData.KariKazeiKbnTabStopKbn
                    bolKariInputKbnChange = False
                ElseIf bolKariInputKbnChange Then
                    ' Reached when InputKbn was just set to "0" but KazeiKbn holds a user value.
                    ' KazeiKbn becomes 0 only if the account is not one of the two consumption-tax
                    ' accounts and its KazeiKbn row exists with KazeiYukoKbn set. Otherwise the
                    ' flag is dropped.
                    Dim kanjoKamokuData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKariKamokuCode.GetSelectRow()
                    Dim kazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NInt(uclKariKazeiKbn.DBValue))
                    If kanjoKamokuData IsNot Nothing AndAlso kanjoKamokuData.KamokuNaibuID <> KariukeShohizeiNaibuID AndAlso kanjoKamokuData.KamokuNaibuID <> KaribaraiShohizeiNaibuID AndAlso
                       kazeiKbnRow IsNot Nothing AndAlso kazeiKbnRow.KazeiYukoKbn Then
                        uclKariKazeiKbn.DBValue = 0
                    Else
                        bolKariInputKbnChange = False
                    End If
                End If


                ' SeikyuKbn follows the same baseline rule. If it was user-set but KazeiKbn was
                ' just forced to 0, SeikyuKbn is forced to "2" instead.
                If uclKariSeikyuKbn.DBValue Is DBNull.Value OrElse defaultShiwake.KariSeikyuKbn.Equals(NStr(uclKariSeikyuKbn.DBValue)) Then
                    uclKariSeikyuKbn.DBValue = defaultData.KariSeikyuKbn
                    SetSeikyuKbnBackColor(uclKariSeikyuKbn, "")
                ElseIf bolKariInputKbnChange Then
                    uclKariSeikyuKbn.DBValue = "2"
                    SetSeikyuKbnBackColor(uclKariSeikyuKbn, "")
                End If

            End If
        End If

    End Sub

#End Region

#Region "表示行数取得"
    Protected Function GetDispRowCount() As Integer
        ' Integer division drops a partly visible row; e.g. a height of 230 with MRowHeight 20
        ' gives 11.
        Return DirectCast(dgdShiwakeList, Control).Size.Height \ MRowHeight
    End Function
#End Region

    ''' <summary>
    ''' Overridable hook. The base supplies no row, so a caller gets Nothing unless a derived class
    ''' overrides it.
    ''' </summary>
    Protected Overridable Function NewTannitsuDenpyoRow() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload of the same hook that receives the current entry; the base likewise returns
    ''' Nothing.
    ''' </summary>
    Protected Overridable Function NewTannitsuDenpyoRow(ByVal currentShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Return Nothing
    End Function

#Region "伝票番号採番をする"
    ''' <summary>
    ''' Kind "0" numbers from the previous entry. Other kinds ask the gateway only if the kind is
    ''' "2", a month is passed, a previous entry exists, or the period is a single month. Otherwise
    ''' the result is 1; e.g. kind "1", no month, no previous entry and months 4 to 6 return 1
    ''' without a gateway call.
    ''' </summary>
    Protected Function CallDenpyoNumbering(Optional ByVal inputTsuki As Integer = 0) As Integer
        Dim ret As Integer = 1
        Dim saibanType = BasicInfoData.M_ZaiBasicInfo(0).DenpyoNumberSaibanKbn

        Dim tsuki = inputTsuki
        Dim preShiwakeFlg As Boolean = False

        If saibanType.Equals("0") Then
            ret = GetMaxDenpyoNumberWithDispData()
        Else
            Dim preShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyoNoDelete



            ' With kind "2" and no month passed, tsuki stays 0 and 0 is what the gateway receives.
            If saibanType.Equals("2") OrElse inputTsuki <> 0 Then
                preShiwakeFlg = True
            ElseIf preShiwake IsNot Nothing Then
                preShiwakeFlg = True
                ' A previous entry with Tsukisu 13 passes 13 on directly instead of deriving the
                ' month from its date.
                If 13 = preShiwake.Tsukisu Then
                    tsuki = 13
                Else
                    tsuki = TsukisuCalcGW.ConvertNengetsuToTsukiDBLess(UserContext, preShiwake.DenpyoDate, ShiwakeInputStartMonth)
                End If
            ElseIf FromTsuki = ToTsuki Then
                preShiwakeFlg = True
                tsuki = FromTsuki
            End If

            If preShiwakeFlg Then
                Dim shiwakeLogicGW As New ZaiSwShiwakeInputLogicGW()
                ret = shiwakeLogicGW.GetDenpyoNumbering(UserContext, KiKbn, tsuki, ShiwakeInterfaceData, saibanType)
            End If

        End If

        Return ret
    End Function
#End Region

#Region "自動採番用番号を取得（表示用データで最大値を取得）"
    Private Function GetMaxDenpyoNumberWithDispData() As Integer
        Dim ret As Integer = 0

        ' Only the previous entry is consulted; with none, numbering starts from 0 and returns 1.
        Dim preShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyoNoDelete
        If preShiwake IsNot Nothing Then
            ret = preShiwake.DenpyoNumber
        End If

        ' Wraps at the top of the range: a previous 999999 yields 1, while 120 yields 121.
        If ret = 999999 Then
            ret = 0
        End If

        ret = ret + 1
        Return ret
    End Function
#End Region

#Region "伝票日付のValidated処理(ValidatedDenpyoDateから分割)"
    ''' <summary>
    ''' isAutoSaiban allows renumbering after a date change; isValidatedDate controls whether the
    ''' settlement mark is recalculated.
    ''' </summary>
    Protected Sub ValidatedDenpyoDate(Optional ByVal isAutoSaiban As Boolean = True, Optional ByVal isValidatedDate As Boolean = True)
        '伝票日付の仮入力
        Dim karikataSeikyuKdata As ZaiFwSeikyuKbnData = uclKariSeikyuKbn.GetSeikyuKbnData()
        Dim kashikataSeikyuKdata As ZaiFwSeikyuKbnData = uclKashiSeikyuKbn.GetSeikyuKbnData()

        If isValidatedDate Then
            ' AndAlso binds tighter than OrElse here. The mark is cleared when the month is not 13
            ' and either the selector shows the monthly-settlement item, or the entry is being
            ' inserted, is new, or has KessanKbn other than "1"/"2". Month 13 always shows the
            ' mark.
            If (decimal.Parse(13).Equals(txtDenpyoDateMonth.CalculateValue) = False) _
               AndAlso (GetsujiSelector1.Visible AndAlso GetsujiSelector1.ComboSelectItem.Equals(Me.ShoritsukiKbnStringGetsujiKessan) = True _
                 OrElse (CurrentInputAreaMode = InputAreaMode.Insert OrElse CurrentShiwakeDenpyo Is Nothing OrElse (CurrentShiwakeDenpyo.KessanKbn <> "1" AndAlso CurrentShiwakeDenpyo.KessanKbn <> "2"))) Then

                txtKessanKbn.Text = String.Empty
            Else
                txtKessanKbn.Text = "決"
            End If
        End If
        Dim DateErr As DenpyoDateErr = CheckDenpyoDate()

        Dim denpyoDate As DateTime
        ' A month the selector does not offer falls back to the selector's date, or to a date from
        ' ToTsuki when no selector is shown. The 1900-01-01 result is replaced by the client's
        ' ToJigyoNendo.
        If DateErr = DenpyoDateErr.InValid Then
            If GetsujiSelector1.Visible Then
                denpyoDate = GetGetsujiSelectorToDate()
            Else
                denpyoDate = TsukisuCalcGW.GetTsukiToDateDBLess(UserContext, KiKbn, ToTsuki, ShiwakeInputStartMonth)
            End If
            If denpyoDate = New DateTime(1900, 1, 1) Then
                denpyoDate = UserContext.Komonsaki.ToJigyoNendo
            End If
        Else
            denpyoDate = GetDenpyoDateNenGappi()
        End If
        ' ValidDate is later used by CallZeigakuShiwakeBunri when the entry has no date.
        Me.ValidDate = denpyoDate

        If Me.InputSetteiData.M_ZaiInputSettei(0).TanitsuDenpyoNumberInputSettei = "1" Then

            If CurrentInputAreaMode = InputAreaMode.Add OrElse CurrentInputAreaMode = InputAreaMode.Insert Then
                ' OutRange and locked-month results still renumber; only InValid stops it.
                If isAutoSaiban AndAlso (DateErr <> DenpyoDateErr.InValid) Then
                    Dim tsukisu As Integer = GetTsukisu(CInt(txtDenpyoDateMonth.CalculateValue), CInt(txtDenpyoDateDay.CalculateValue))
                    ' The baseline month count comes from the previous entry. With none, it equals
                    ' the entered count only for a single-month period, so a multi-month period
                    ' with no previous entry (baseline 0) always renumbers.
                    Dim preShiwakeTsukisu As Integer = 0
                    Dim preShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyoNoDelete
                    If preShiwake Is Nothing Then
                        If FromTsuki = ToTsuki Then
                            preShiwakeTsukisu = tsukisu
                        End If
                    Else
                        preShiwakeTsukisu = GetTsukisu(preShiwake.DenpyoMonth, preShiwake.DenpyoDay)
                    End If

                    If preShiwakeTsukisu <> tsukisu Then
                        Dim tsuki As Integer
                        If decimal.Parse(13).Equals(txtDenpyoDateMonth.CalculateValue) Then
                            tsuki = 13
                        Else
                            tsuki = TsukisuCalcGW.ConvertNengetsuToTsukiDBLess(UserContext, denpyoDate, ShiwakeInputStartMonth)
                        End If

                        ' Passing an explicit month makes CallDenpyoNumbering use the gateway for
                        ' every numbering kind except "0".
                        txtDenpyoNumber.CalculateValue = CallDenpyoNumbering(tsuki)
                    End If
                End If
            End If
        End If

        '仮入力
        If (uclKariSeikyuKbn.DBValue Is DBNull.Value) Then
            ' The controls go through locals, and the locals are assigned back afterwards. This
            ' keeps the fields in step with whatever SeikyuKbnCheckToSet leaves in them.
            Dim tmpUclKariInputKbn As ZaiFwSwInputKbnTextEditor = uclKariInputKbn
            Dim tmpUclKariZeiritsuKbn As ZaiFwSwZeiRitsuKbnTextEditor = uclKariZeiritsuKbn
            Dim tmpUclKariKazeiKbn As ZaiFwSwKazeiKbnTextEditor = uclKariKazeiKbn
            Dim tmpUclKariSeikyuKbn As ZaiFwSwSeikyuKbnTextEditor = uclKariSeikyuKbn

            Dim isSet As Boolean = SeikyuKbnCheckToSet(tmpUclKariInputKbn, tmpUclKariZeiritsuKbn, tmpUclKariKazeiKbn, tmpUclKariSeikyuKbn, karikataSeikyuKdata)

            uclKariSeikyuKbn = tmpUclKariSeikyuKbn
            uclKariKazeiKbn = tmpUclKariKazeiKbn
            uclKariZeiritsuKbn = tmpUclKariZeiritsuKbn
            uclKariInputKbn = tmpUclKariInputKbn

            If isSet Then
                Me.SetSeikyuKbnBackColor(uclKariSeikyuKbn, "")
            End If
        Else
            ' If the control's data and the list entry for the same code disagree on Remarks, the
            ' code is written back and the colour is redone. Matching Remarks, or a code missing
            ' from the list, leave the control alone.
            Dim tmpKariSeikyuKdata As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(row) row.SeikyuKbn = uclKariSeikyuKbn.DBValue)

            If (karikataSeikyuKdata IsNot Nothing) AndAlso (tmpKariSeikyuKdata IsNot Nothing) AndAlso (tmpKariSeikyuKdata.Remarks <> karikataSeikyuKdata.Remarks) Then
                uclKariSeikyuKbn.DBValue = tmpKariSeikyuKdata.SeikyuKbn
                SetSeikyuKbnBackColor(uclKariSeikyuKbn, "")
            End If
        End If

        '貸方請求区分
        If (uclKashiSeikyuKbn.DBValue Is DBNull.Value) Then
            ' Same handling for the credit side as for the debit side above.
            Dim tmpUclKashiInputKbn As ZaiFwSwInputKbnTextEditor = uclKashiInputKbn
            Dim tmpUclKashiZeiritsuKbn As ZaiFwSwZeiRitsuKbnTextEditor = uclKashiZeiritsuKbn
            Dim tmpUclKashiKazeiKbn As ZaiFwSwKazeiKbnTextEditor = uclKashiKazeiKbn
            Dim tmpUclKashiSeikyuKbn As ZaiFwSwSeikyuKbnTextEditor = uclKashiSeikyuKbn

            Dim isSet As Boolean = SeikyuKbnCheckToSet(tmpUclKashiInputKbn, tmpUclKashiZeiritsuKbn, tmpUclKashiKazeiKbn, tmpUclKashiSeikyuKbn, kashikataSeikyuKdata)

            uclKashiSeikyuKbn = tmpUclKashiSeikyuKbn
            uclKashiKazeiKbn = tmpUclKashiKazeiKbn
            uclKashiZeiritsuKbn = tmpUclKashiZeiritsuKbn
            uclKashiInputKbn = tmpUclKashiInputKbn

            If (isSet) Then
                Me.SetSeikyuKbnBackColor(uclKashiSeikyuKbn, "")
            End If

        Else

            Dim tmpKashiSeikyuKdata As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(row) row.SeikyuKbn = uclKashiSeikyuKbn.DBValue)

            If (kashikataSeikyuKdata IsNot Nothing) AndAlso (tmpKashiSeikyuKdata IsNot Nothing) AndAlso (tmpKashiSeikyuKdata.Remarks <> kashikataSeikyuKdata.Remarks) Then
                uclKashiSeikyuKbn.DBValue = tmpKashiSeikyuKdata.SeikyuKbn
                SetSeikyuKbnBackColor(uclKashiSeikyuKbn, "")
            End If
        End If

        ' The tax and amount areas are refreshed only after both sides' SeikyuKbn are settled.
        SetShohizeiInputArea()

        KingakuAreaControl(True)
    End Sub


    ''' <summary>
    ''' 表示されている月と日付から年月日を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDenpyoDateNenGappi() As DateTime
        ' Month and day alone are turned into a full date by the gateway, using KiKbn and the
        ' input start month.
        Return TsukisuCalcGW.ConvertGappiToNengetsuDBLess(UserContext, KiKbn, CInt(txtDenpyoDateMonth.CalculateValue), CInt(txtDenpyoDateDay.CalculateValue), ShiwakeInputStartMonth)
    End Function

    ''' <summary>
    ''' 日付が入力可能かを判断する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckDenpyoDate() As DenpyoDateErr
        Dim inputTsuki As Integer = CInt(txtDenpyoDateMonth.CalculateValue)
        Dim inputDay As Integer = CInt(txtDenpyoDateDay.CalculateValue)

        Dim shiwakeLogic As New ZaiSwShiwakeDenpyoErrCheckLogicGW()
        ' Results are checked in priority order: 1 gives OutRange, 2 gives InValid, then a fixed
        ' date or unfix lock, then use by another user. isKakuteiGappi is computed even when an
        ' earlier result wins.
        Dim ret As Integer = shiwakeLogic.CheckHidukeDBLess(UserContext, FromTsuki, ToTsuki, KiKbn, inputTsuki, inputDay, ShiwakeInputStartMonth)
        Dim isKakuteiGappi As Boolean = TsukisuCalcGW.IsKakuteiGappiDBLess(UserContext, KiKbn, inputTsuki, inputDay, ShiwakeInputStartMonth, ShiwakeKakuteiTsukiData)
        If ret.Equals(1) Then
            Return DenpyoDateErr.OutRange

        ElseIf ret.Equals(2) Then
            ' selectorに表示されていない月が指定された
            Return DenpyoDateErr.InValid

        ElseIf isKakuteiGappi OrElse GetChangeUnFixLock(0) Then
            Return DenpyoDateErr.IsKakuteiTsuki

        ElseIf GetUseOtherUserFlg(-1) Then
            Return DenpyoDateErr.UsedOtherUser

        End If

        Return DenpyoDateErr.Success
    End Function
#End Region

#Region "追加・更新確認処理"
    ''' <summary>
    ''' Empty overridable hooks for confirming add and edit.
    ''' </summary>
    Protected Overridable Sub AddAffirmation()

    End Sub

    Protected Overridable Sub EditAffirmation(Optional ByVal isForward As Boolean = True)

    End Sub
#End Region

#Region "表示内容が標準データから変更されているか"

    ''' <summary>
    ''' 表示内容が標準データから変更されているか
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function IsInputAreaModifiedState() As ModifiedStateType
        ' With no current entry there is nothing to compare, so the area counts as newly added.
        If CurrentShiwakeDenpyo Is Nothing Then
            Return ModifiedStateType.Added
        End If
        Dim currentRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = CurrentShiwakeDenpyo
        ' A copy built from ItemArray receives the input-area values, leaving currentRow
        ' untouched; columns the input area does not set compare equal automatically.
        Dim currentInputData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = TannitsuShiwakeData.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
        currentInputData.ItemArray = currentRow.ItemArray
        currentInputData = GetInputAreaTannitsuDenpyo(currentInputData)

        If currentInputData.DeleteKbn = currentRow.DeleteKbn _
            AndAlso currentInputData.KessanKbn = currentRow.KessanKbn _
            AndAlso currentInputData.NaibuTorihikiKbn = currentRow.NaibuTorihikiKbn _
            AndAlso currentInputData.DenpyoNumber = currentRow.DenpyoNumber _
            AndAlso currentInputData.DenpyoDate = currentRow.DenpyoDate _
            AndAlso currentInputData.KariKamokuNaibuID = currentRow.KariKamokuNaibuID _
            AndAlso currentInputData.KariHojoNaibuID = currentRow.KariHojoNaibuID _
            AndAlso currentInputData.KariBumonNaibuID = currentRow.KariBumonNaibuID _
            AndAlso currentInputData.KariInputKbn = currentRow.KariInputKbn _
            AndAlso currentInputData.KariZeiritsuKbn = currentRow.KariZeiritsuKbn _
            AndAlso currentInputData.KariKazeiKbn = currentRow.KariKazeiKbn _
            AndAlso currentInputData.KariSeikyuKbn = currentRow.KariSeikyuKbn _
            AndAlso currentInputData.KashiKamokuNaibuID = currentRow.KashiKamokuNaibuID _
            AndAlso currentInputData.KashiHojoNaibuID = currentRow.KashiHojoNaibuID _
            AndAlso currentInputData.KashiBumonNaibuID = currentRow.KashiBumonNaibuID _
            AndAlso currentInputData.KashiInputKbn = currentRow.KashiInputKbn _
            AndAlso currentInputData.KashiZeiritsuKbn = currentRow.KashiZeiritsuKbn _
            AndAlso currentInputData.KashiKazeiKbn = currentRow.KashiKazeiKbn _
            AndAlso currentInputData.KashiSeikyuKbn = currentRow.KashiSeikyuKbn _
            AndAlso currentInputData.Kingaku = currentRow.Kingaku _
            AndAlso currentInputData.KariKariBaraiShohizei = currentRow.KariKariBaraiShohizei _
            AndAlso currentInputData.KariKariUkeShohizei = currentRow.KariKariUkeShohizei _
            AndAlso currentInputData.KashiKariBaraiShohizei = currentRow.KashiKariBaraiShohizei _
            AndAlso currentInputData.KashiKariUkeShohizei = currentRow.KashiKariUkeShohizei _
            AndAlso currentInputData.Tekiyo = currentRow.Tekiyo _
            AndAlso currentInputData.KakuninMarkNaibuID = currentRow.KakuninMarkNaibuID _
            AndAlso currentInputData.TokureiName = currentRow.TokureiName _
            AndAlso currentInputData.IsZeigakuOverWrite = currentRow.IsZeigakuOverWrite Then
            ' With every main field equal, a difference only in the sticky-note fields gives
            ' ModifiedFunsenOnly; e.g. a changed FusenText alone.
            If currentInputData.FusenDeleteKbn = currentRow.FusenDeleteKbn _
                AndAlso currentInputData.FusenColorKbn = currentRow.FusenColorKbn _
                AndAlso currentInputData.FusenTitle = currentRow.FusenTitle _
                AndAlso currentInputData.FusenText = currentRow.FusenText Then

                Return ModifiedStateType.UnChange
            Else
                Return ModifiedStateType.ModifiedFunsenOnly
            End If
        End If

        Return ModifiedStateType.Modified

    End Function
#End Region

#Region "税額計算呼び出し処理"

    ''' <summary>
    ''' 税額計算（分離計算）処理を呼び出す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function CallZeigakuShiwakeBunri(Optional ByVal isJishoInyo As Boolean = False, Optional ByVal rowJishoMeisai As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing) As ZaiFw2ZeigakuShiwakeBunriOutputData

        Dim inputData As New ZaiFw2ZeigakuShiwakeBunriInputData

        Dim ShiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        ' キー用の項目をセットする
        ShiwakeRow.JimushoID = UserContext.JimushoID
        ShiwakeRow.NaibuID = UserContext.Komonsaki.NaibuID
        ' SerialNumber 0 together with the office and client IDs forms the key of the single row
        ' sent.
        ShiwakeRow.SerialNumber = 0

        Dim shohizeigaku As Nullable(Of Decimal)
        If Not isJishoInyo Then
            ' From the input area, an empty tax-amount box gives Nothing rather than 0.
            ShiwakeRow = GetInputAreaShiwakeDenpyo(ShiwakeRow)
            If txtShohizeigaku.DBValue Is DBNull.Value Then
                shohizeigaku = Nothing
            Else
                shohizeigaku = txtShohizeigaku.CalculateValue
            End If
        Else
            ShiwakeRow = ConvertTannitsuRowToShiwakeRow(rowJishoMeisai, ShiwakeRow)
            ' Reset after conversion so the row sent keeps SerialNumber 0 on this path too.
            ShiwakeRow.SerialNumber = 0
            If rowJishoMeisai.IsShohizeiKingakuNull Then
                shohizeigaku = Nothing
            Else
                shohizeigaku = rowJishoMeisai.ShohizeiKingaku
            End If
        End If
        inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(ShiwakeRow)

        ' Shares the form's reference datasets with the calculation instead of reloading them.
        inputData.KazeiKbnDs = KazeiKbnData
        inputData.CmmKomonsakiDs = KomonsakiInfoData
        inputData.ZaiBasicInfoDs = BasicInfoData
        inputData.ZaiZeiritsuDs = ZeiritsuData

        inputData.ShoriKbn = 0

        '借方・貸方に課税区分の「対象外」が存在するかのフラグ
        Dim kariFlg As Boolean
        Dim kashiFlg As Boolean
        Dim nyuryokuFlg As Boolean = False

        ' SeikyuKbnData is refreshed for the entry's date, or for ValidDate when the entry has
        ' none, before both sides are looked up.
        UpdateSeikyuKbnData(If((Not ShiwakeRow.IsDenpyoDateNull), ShiwakeRow.DenpyoDate, ValidDate))

        Dim kariSeikyuKbn As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(row) row.SeikyuKbn = ShiwakeRow.KariSeikyuKbn)

        Dim kashiSeikyuKbn As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(row) row.SeikyuKbn = ShiwakeRow.KashiSeikyuKbn)

        '請求区分（未入力かどうか）
        If Not (kariSeikyuKbn Is Nothing) Then

            ' The credit side is checked only when the debit code is missing from the list. A
            ' found debit code with another ControlKbn hides a credit ControlKbn "2".
            If kariSeikyuKbn.ControlKbn = "2" Then
                nyuryokuFlg = True
            End If

        ElseIf Not (kashiSeikyuKbn Is Nothing) AndAlso kashiSeikyuKbn.ControlKbn = "2" Then
            nyuryokuFlg = True
        End If

        ' If either side's KazeiKbn is in KazeiKbnKamotsuList, no override amount is sent.
        kariFlg = KazeiKbnKamotsuList.Contains(ShiwakeRow.KariKazeiKbn)
        kashiFlg = KazeiKbnKamotsuList.Contains(ShiwakeRow.KashiKazeiKbn)

        If Not kariFlg AndAlso Not kashiFlg Then
            ' The typed amount is passed on only when the override flag is set, or when voucher
            ' omission is set with either InputKbn "1", and no ControlKbn "2" was found.
            If (ShiwakeRow.IsZeigakuOverWrite OrElse (ShiwakeRow.IsZeigakuDenpyoOmit AndAlso (ShiwakeRow.KariInputKbn = "1" OrElse ShiwakeRow.KashiInputKbn = "1"))) AndAlso nyuryokuFlg = False Then
                '請求区分が2の場合、入力不可に対応した。
                inputData.OverWriteShohizeigaku = shohizeigaku
            Else
                inputData.OverWriteShohizeigaku = Nothing
            End If
        Else
            inputData.OverWriteShohizeigaku = Nothing
        End If


        ' The two consumption-tax account IDs are passed so the calculation can tell those
        ' accounts apart.
        Dim logicGW As New ZaiFw2ZeigakuShiwakeBunriLogicGW()
        Return logicGW.ZeigakuShiwakeBunriDBLess(UserContext, inputData, KamokuGuide.GuideData, KomonsakiEarlyShohizeiInfo, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID)

    End Function

#End Region

End Class
