' Handles the date, numbering and consumption-tax side of the slip entry form: it checks the
' entered month and day, resolves them to a real date, and refreshes the debit (Kari) and credit
' (Kashi) claim categories and input areas from that date. It also builds one-row slip datasets
' from the input area and passes them to the gateway logic for tax splitting, tax-category error
' checks and tax-category defaults. ValidatedDenpyoDate stores the resolved date in ValidDate.
' CallZeigakuShiwakeBunri and CallKazeiKbnErrCheckLogic fall back to ValidDate when the row has no
' DenpyoDate, so the date must be validated before those calls. Both sides' selected account,
' sub-account and department rows are gathered without duplicates to go with those calls.
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

    ''' <summary>
    ''' Runs after the slip date is edited. With isChangeDate True it first sets the 決 marker. It
    ''' then evaluates the date, stores the resolved date in MyBase.ValidDate, optionally renumbers
    ''' the slip, re-applies both claim categories and refreshes the input areas. With isChangeDate
    ''' False only the marker and the renumbering are skipped.
    ''' </summary>
    Private Sub ValidatedDenpyoDate(Optional ByVal isChangeDate As Boolean = True)
        ' Taken before anything changes, so the Remarks comparison further down compares against
        ' the categories as they were on entry.
        Dim validKariSeikyuKbnData As ZaiFwSeikyuKbnData = Me.uclKariSeikyuKbn.GetSeikyuKbnData
        Dim validKashiSeikyuKbnData As ZaiFwSeikyuKbnData = Me.uclKashiSeikyuKbn.GetSeikyuKbnData
        If isChangeDate = True Then
            ' Starts True, so the marker stays on for month 13 or when the selector item equals
            ' ShoritsukiKbnStringGetsujiKessan. Example: month 5, selector not that value, no
            ' current row, and CurrentFurikaeDenpyo.KessanKbn "0" gives an empty marker.
            Dim isKessan As Boolean = True
            If 13 <> Me.txtDenpyoDateMonth.CalculateValue Then '決算月以外のとき、決算状態を取得する。
                If GetsujiSelectorComboSelectItem.Equals(ShoritsukiKbnStringGetsujiKessan) = False Then
                    ' The current journal row is checked first and accepts KessanKbn "1" or "2".
                    ' The slip fallback below accepts only "1".
                    If Not CurrentShiwakeRow Is Nothing AndAlso (CurrentShiwakeRow.KessanKbn = "1" OrElse CurrentShiwakeRow.KessanKbn = "2") Then '仕訳が決算の時
                        isKessan = True
                    ElseIf Not CurrentFurikaeDenpyo Is Nothing AndAlso Me.CurrentFurikaeDenpyo.KessanKbn.Equals("1") Then
                        isKessan = True
                    Else
                        isKessan = False
                    End If
                End If
            End If
            If isKessan Then
                Me.txtKessanKbn.Text = "決"
            Else
                Me.txtKessanKbn.Text = String.Empty
            End If
        End If

        ' Evaluated whatever isChangeDate is, because ValidDate and the claim-category refresh
        ' depend on it.
        Dim checkResult As DenpyoDateErr = CheckDenpyoDate()

        Dim _currentDate As DateTime
        '日付が不正の場合
        If checkResult = DenpyoDateErr.InValid Then
            ' An invalid month/day cannot be converted, so the selector's end date is used. If
            ' that comes back as 1900-01-01, the client's ToJigyoNendo is used instead.
            _currentDate = Me.GetGetsujiSelectorToDate()
            If _currentDate = New DateTime(1900, 1, 1) Then
                _currentDate = UserContext.Komonsaki.ToJigyoNendo
            End If
        Else
            ' Every result except InValid converts the typed month/day, including OutRange,
            ' IsKakuteiTsuki and UsedOtherUser.
            _currentDate = Me.GetDenpyoDateNenGappi(Me.txtDenpyoDateMonth.CalculateValue, Me.txtDenpyoDateDay.CalculateValue)
        End If
        MyBase.ValidDate = _currentDate

        Dim month As Integer
        ' Numbering happens only when the first input-setting row has
        ' FukugoDenpyoNumberInputSettei "1", the area is in Add mode, the date was changed and the
        ' check did not return InValid. An out-of-range or fixed-month date is still numbered.
        If MyBase.InputSetteiData.M_ZaiInputSettei(0).FukugoDenpyoNumberInputSettei.Equals("1") Then '複合伝票番号入力設定が採番
            If CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add Then '追加の時
                If isChangeDate AndAlso checkResult <> DenpyoDateErr.InValid Then '日付が確定済みか否かに関わらず採番
                    ' Month 13 goes straight to numbering. Any other month turns the resolved date
                    ' into a month index counted from ShiwakeInputStartMonth.
                    If 13 = Me.txtDenpyoDateMonth.CalculateValue Then
                        month = 13
                    Else
                        month = TsukisuCalcGW.ConvertNengetsuToTsukiDBLess(UserContext, _currentDate, ShiwakeInputStartMonth)
                    End If
                    Me.txtDenpyoNumber.DBValue = CallDenpyoNumbering(month)
                End If
            End If
        End If

        '請求区分を再度設定
        If IsDBNull(uclKariSeikyuKbn.DBValue) Then
            ' With no debit claim category, the base class decides one from input, rate and tax
            ' categories and the entry-time data. Only when it reports True is the background
            ' colour reset.
            If MyBase.SeikyuKbnCheckToSet(uclKariInputKbn, uclKariZeiritsuKbn, uclKariKazeiKbn, uclKariSeikyuKbn, validKariSeikyuKbnData) Then
                SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")
            End If
        Else
            ' With a debit value present, the value is looked up in SeikyuKbnData. It is
            ' reassigned and recoloured only when both lookups exist and their Remarks differ. If
            ' either lookup is Nothing, the field is left untouched.
            Dim currentKariSeikyuKbnData As ZaiFwSeikyuKbnData = (From data In SeikyuKbnData Where data.SeikyuKbn = uclKariSeikyuKbn.DBValue).FirstOrDefault()
            If (Not validKariSeikyuKbnData Is Nothing) AndAlso (Not currentKariSeikyuKbnData Is Nothing) AndAlso (currentKariSeikyuKbnData.Remarks <> validKariSeikyuKbnData.Remarks) Then
                Me.uclKariSeikyuKbn.DBValue = currentKariSeikyuKbnData.SeikyuKbn
                SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")
            End If
        End If

        ' Same two-way handling as the debit side, applied to the credit claim category.
        If IsDBNull(Me.uclKashiSeikyuKbn.DBValue) Then
            If MyBase.SeikyuKbnCheckToSet(uclKashiInputKbn, uclKashiZeiritsuKbn, uclKashiKazeiKbn, uclKashiSeikyuKbn, validKashiSeikyuKbnData) Then
                SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")
            End If
        Else
            Dim currentKashiSeikyuKbnData As ZaiFwSeikyuKbnData = (From data In SeikyuKbnData Where data.SeikyuKbn = uclKashiSeikyuKbn.DBValue).FirstOrDefault()
            If (Not validKashiSeikyuKbnData Is Nothing) AndAlso (Not currentKashiSeikyuKbnData Is Nothing) AndAlso (currentKashiSeikyuKbnData.Remarks <> validKashiSeikyuKbnData.Remarks) Then
                Me.uclKashiSeikyuKbn.DBValue = currentKashiSeikyuKbnData.SeikyuKbn
                SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")
            End If
        End If

        ' The tax area is refreshed first, then mode, read-only state and the amount area, so the
        ' later steps see the updated tax fields.
        SetShohizeiInputArea()
        SetInputAreaMode()
        SetReadOnlyInputArea()
        KingakuAreaControl(True)
    End Sub

    ''' <summary>
    ''' 日付から年月日入力項目のDBValue[年月日]を作成する。[1月1日から→実際の年月日に変更]
    ''' </summary>
    ''' <param name="month">月</param>
    ''' <param name="day">日</param>
    ''' <returns>「実際の年」～「実際の年」の範囲内の”実際の年月日”</returns>
    Private Function GetDenpyoDateNenGappi(ByVal month As Integer, ByVal day As Integer) As DateTime
        ' Converts month/day into an actual date using the period kind KiKbnEx and the input start
        ' month, the same parameters CheckDenpyoDate and IsKakuteiGappi use.
        Return TsukisuCalcGW.ConvertGappiToNengetsuDBLess(
            UserContext,
            CType(KiKbnEx, Integer),
            month,
            day,
            ShiwakeInputStartMonth
        )
    End Function

    ''' <summary>
    ''' 伝票日付を評価し、その結果を返します
    ''' </summary>
    ''' <returns></returns>
    Private Function CheckDenpyoDate() As DenpyoDateErr
        ' Precedence: error code 1 gives OutRange, 2 gives InValid, then a fixed date or
        ' GetChangeUnFixLock(0) gives IsKakuteiTsuki, then another user's lock gives
        ' UsedOtherUser, otherwise Success. Example: code 1 on a fixed month still reports
        ' OutRange.
        Dim checkResult As DenpyoDateErr = DenpyoDateErr.Success
        Dim logic As New Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway.ZaiSwShiwakeDenpyoErrCheckLogicGW
        Dim errResult As Integer = logic.CheckHidukeDBLess(
            UserContext,
            Me.FromTsukiEx,
            Me.ToTsukiEx,
            CType(Me.KiKbnEx, Integer),
            Me.txtDenpyoDateMonth.CalculateValue,
            Me.txtDenpyoDateDay.CalculateValue,
            ShiwakeInputStartMonth
        )
        ' Computed before the branches, so the fixed-month lookup runs even when the range check
        ' already failed.
        Dim isKakutei As Boolean = Me.IsKakuteiGappi(Me.txtDenpyoDateMonth.CalculateValue, Me.txtDenpyoDateDay.CalculateValue)
        If errResult = 1 Then
            checkResult = DenpyoDateErr.OutRange
        ElseIf errResult = 2 Then
            checkResult = DenpyoDateErr.InValid
        ElseIf isKakutei OrElse GetChangeUnFixLock(0) Then
            checkResult = DenpyoDateErr.IsKakuteiTsuki
        ElseIf GetUseOtherUserFlg(-1) Then 'ロックしている他者がいるかをチェック
            Return DenpyoDateErr.UsedOtherUser
        End If
        Return checkResult
    End Function

    ''' <summary>
    ''' Decides whether the month/day falls in a fixed period by passing the loaded
    ''' ShiwakeKakuteiTsukiData with the same period parameters used for date conversion.
    ''' </summary>
    Private Function IsKakuteiGappi(ByVal month As Integer, ByVal day As Integer) As Boolean
        Return TsukisuCalcGW.IsKakuteiGappiDBLess(
            UserContext,
            CType(KiKbnEx, Integer),
            month,
            day,
            ShiwakeInputStartMonth,
            MyBase.ShiwakeKakuteiTsukiData
        )
    End Function

    ''' <summary>
    ''' 仕訳分離を呼び出します
    ''' </summary>
    ''' <param name="isJishoInyo">自署隠蔽に呼ぶとき、True</param>
    ''' <param name="rowJishoMeisai">自署隠蔽の時に使用</param>
    ''' <returns></returns>
    Private Function CallZeigakuShiwakeBunri(ByVal isJishoInyo As Boolean, ByVal rowJishoMeisai As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As ZaiFw2ZeigakuShiwakeBunriOutputData
        '伝票1行分のデータを格納する
        Dim inputShiwakeDenpyo As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        Dim overWriteShohizeigaku As Nullable(Of Decimal)
        Dim isTokuteiKariukeKazeiKbn As Boolean
        Dim isTokuteiKaribaraiKazeiKbn As Boolean
        Dim isAutoOutputNoKazei As Boolean = False
        Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData
        Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData
        Dim inputData As ZaiFw2ZeigakuShiwakeBunriInputData = New ZaiFw2ZeigakuShiwakeBunriInputData
        ' A fresh one-row slip dataset is built for each call. Office ID, client ID and serial
        ' number 0 are set before the row is filled.
        inputShiwakeDenpyo = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        inputShiwakeDenpyo.JimushoID = UserContext.JimushoID
        inputShiwakeDenpyo.NaibuID = UserContext.Komonsaki.NaibuID
        inputShiwakeDenpyo.SerialNumber = 0
        '自書隠蔽の時ではない時・・・
        If isJishoInyo = False Then
            ' Normal path: the row comes from the input area, and the override amount is Nothing
            ' when the tax box holds DBNull.
            inputShiwakeDenpyo = Me.GetInputAreaShiwakeDenpyo(inputShiwakeDenpyo)
            If Me.txtShohizeigaku.DBValue Is DBNull.Value Then
                overWriteShohizeigaku = Nothing
            Else
                overWriteShohizeigaku = Me.txtShohizeigaku.CalculateValue
            End If
        Else
            ' Detail path: the row is converted from rowJishoMeisai, and the serial number is set
            ' to 0 again after conversion. The override amount comes from its ShohizeiKingaku when
            ' that is not null.
            inputShiwakeDenpyo = ConvertTannitsuRowToShiwakeRow(rowJishoMeisai, inputShiwakeDenpyo)
            inputShiwakeDenpyo.SerialNumber = 0
            If rowJishoMeisai.IsShohizeiKingakuNull Then
                overWriteShohizeigaku = Nothing
            Else
                overWriteShohizeigaku = rowJishoMeisai.ShohizeiKingaku
            End If
        End If
        inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(inputShiwakeDenpyo)
        inputData.KazeiKbnDs = KazeiKbnData
        inputData.CmmKomonsakiDs = KomonsakiInfoData
        inputData.ZaiBasicInfoDs = BasicInfoData
        inputData.ZaiZeiritsuDs = ZeiritsuData
        inputData.ShoriKbn = 0
        isAutoOutputNoKazei = False
        ' The row's own date wins, and ValidDate is the fallback. SeikyuKbnData is refreshed for
        ' that date before both claim categories are looked up, so the lookups match the date.
        Dim effectiveDate As Date
        If inputShiwakeDenpyo.IsDenpyoDateNull = False Then
            effectiveDate = inputShiwakeDenpyo.DenpyoDate
        Else
            effectiveDate = ValidDate
        End If
        MyBase.UpdateSeikyuKbnData(effectiveDate)
        kariSeikyuKbnData = (From data In SeikyuKbnData Where data.SeikyuKbn = inputShiwakeDenpyo.KariSeikyuKbn).FirstOrDefault()
        kashiSeikyuKbnData = (From data In SeikyuKbnData Where data.SeikyuKbn = inputShiwakeDenpyo.KashiSeikyuKbn).FirstOrDefault()
        '借方または貸方の請求区分の制御区分が"2"のとき
        If (Not kariSeikyuKbnData Is Nothing AndAlso kariSeikyuKbnData.ControlKbn = "2") OrElse
            (Not kashiSeikyuKbnData Is Nothing AndAlso kashiSeikyuKbnData.ControlKbn = "2") Then
            ' A ControlKbn of "2" on either side blocks only the omit-path override further down.
            isAutoOutputNoKazei = True
        End If
        ' Both flags depend only on membership of each side's tax category in KazeiKbnKamotsuList.
        isTokuteiKariukeKazeiKbn = KazeiKbnKamotsuList.Contains(inputShiwakeDenpyo.KariKazeiKbn)
        isTokuteiKaribaraiKazeiKbn = KazeiKbnKamotsuList.Contains(inputShiwakeDenpyo.KashiKazeiKbn)
        '借方・貸方の課税区分がどちらも特定の課税区分リストに含まれないとき
        If isTokuteiKariukeKazeiKbn = False AndAlso isTokuteiKaribaraiKazeiKbn = False Then
            ' Without a listed category, an explicit overwrite always passes the amount. An
            ' omitted-tax slip passes it only if either input category is "1" and no side has
            ' ControlKbn "2". Example: omit True, KariInputKbn "1", credit ControlKbn "2" gives
            ' Nothing.
            If (inputShiwakeDenpyo.IsZeigakuOverWrite = True) Then
                inputData.OverWriteShohizeigaku = overWriteShohizeigaku
            ElseIf inputShiwakeDenpyo.IsZeigakuDenpyoOmit = True AndAlso
                (inputShiwakeDenpyo.KariInputKbn = "1" OrElse inputShiwakeDenpyo.KashiInputKbn = "1") AndAlso
                isAutoOutputNoKazei = False Then
                inputData.OverWriteShohizeigaku = overWriteShohizeigaku
            Else
                inputData.OverWriteShohizeigaku = Nothing
            End If
        Else
            inputData.OverWriteShohizeigaku = Nothing
        End If

        ' The gateway does the actual split, using the prepared row plus account guide data and
        ' the two tax account IDs.
        Return (New ZaiFw2ZeigakuShiwakeBunriLogicGW).ZeigakuShiwakeBunriDBLess(UserContext, inputData, KamokuGuide.GuideData, KomonsakiEarlyShohizeiInfo, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID)
    End Function

    ''' <summary>
    ''' 課税区分エラーチェックを呼び出します
    ''' </summary>
    ''' <returns>「0」完了。「1」エラーあり。</returns>
    ''' <remarks></remarks>
    Private Function CallKazeiKbnErrCheckLogic(Optional ByVal isAllCheck As Boolean = False) As Integer
        ' Builds a one-row slip from the input area and runs the tax-category error check on it.
        Dim logic As New ZaiFw2ShohizeiKbnLogicGW
        Dim inputData As ZaiFw2ShiwakeKazeiKbnErrCheckInputData = New ZaiFw2ShiwakeKazeiKbnErrCheckInputData
        inputData.CShiwakeDs = New ZaiShiwakeDenpyoData
        Dim inputShiwakeDenpyo As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        inputShiwakeDenpyo.JimushoID = UserContext.JimushoID
        inputShiwakeDenpyo.NaibuID = UserContext.Komonsaki.NaibuID
        inputShiwakeDenpyo.SerialNumber = 0
        inputShiwakeDenpyo = Me.GetInputAreaShiwakeDenpyo(inputShiwakeDenpyo)
        Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo
        ' The tax setting is chosen by the slip date, or by ValidDate when the row has none. Its
        ' UseBeforeTermNewTax flag is handed to the check.
        If inputShiwakeDenpyo.IsDenpyoDateNull Then
            shohizeiInfo = ShohizeiSetting.GetShohizeiSetting(ValidDate)
        Else
            shohizeiInfo = ShohizeiSetting.GetShohizeiSetting(inputShiwakeDenpyo.DenpyoDate)
        End If
        inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(inputShiwakeDenpyo)
        inputData.KazeiKbnDs = KazeiKbnData
        inputData.KazeiKbnSetteiDs = KazeiKbnSetteiData
        inputData.ZeiritsuDs = ZeiritsuData
        inputData.ShoriKbn = 0
        inputData.UseBeforeTermNewTax = shohizeiInfo.UseBeforeTermNewTax
        Dim kanjoData As ZaiKanjoKamokuData = GetKanjoKamokuData()
        Dim hojoData As ZaiHojoKamokuData = GetHojoKamokuData()
        ' Only the selected account and sub-account rows are sent, not full masters, and
        ' isAllCheck is forwarded unchanged.
        Dim result As Integer = logic.IsShiwakeKazeiKbnErrorDBLess2(UserContext, inputData, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID, YosoShikibetsuShohizeiKbnData, kanjoData, hojoData, KomonsakiInfoData, KomonsakiEarlyShohizeiInfo, BasicInfoData, Nothing, isAllCheck)

        Return result
    End Function

    ''' <summary>
    ''' 消費税区分デフォルト設定を呼び出します
    ''' </summary>
    ''' <param name="mode">対象</param>
    ''' <returns>返却データ</returns>
    ''' <remarks></remarks>
    Private Function CallShohizeiKbnDefault(ByVal mode As ShohizeiKbnDefaultMode) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        ' Builds a one-row slip from the input area and asks the gateway for default tax
        ' categories.
        Dim cShiwakeDs As New ZaiShiwakeDenpyoData
        Dim inputShiwakeDenpyo As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        inputShiwakeDenpyo = cShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        inputShiwakeDenpyo.JimushoID = UserContext.JimushoID
        inputShiwakeDenpyo.NaibuID = UserContext.Komonsaki.NaibuID
        inputShiwakeDenpyo.SerialNumber = 0

        inputShiwakeDenpyo = Me.GetInputAreaShiwakeDenpyo(inputShiwakeDenpyo)
        ' KarikataOnly sets the credit account and sub-account IDs to -1, and KashikataOnly does
        ' the same to the debit side. Any other mode sends both sides as entered.
        If mode = ShohizeiKbnDefaultMode.KarikataOnly Then
            inputShiwakeDenpyo.KashiKamokuNaibuID = -1
            inputShiwakeDenpyo.KashiHojoNaibuID = -1
        ElseIf mode = ShohizeiKbnDefaultMode.KashikataOnly Then
            inputShiwakeDenpyo.KariKamokuNaibuID = -1
            inputShiwakeDenpyo.KariHojoNaibuID = -1
        End If

        Dim inputData As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData()
        inputData.CShiwakeDs = cShiwakeDs
        inputData.KomonsakiInfoDs = KomonsakiInfoData
        inputData.KazeiKbnDs = KazeiKbnData
        inputData.KazeiKbnSetteiDs = KazeiKbnSetteiData
        inputData.BasicInfoDs = BasicInfoData

        ' The row is added after the dataset was attached to inputData. Both hold the same dataset
        ' object, so the gateway still sees the row.
        cShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(inputShiwakeDenpyo)
        Dim kanjoData As ZaiKanjoKamokuData = GetKanjoKamokuData()
        Dim hojoData As ZaiHojoKamokuData = GetHojoKamokuData()
        Dim bumonData As CmmZaiKomonsakiBumonInfoData = GetBumonData()
        Dim result As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = (New ZaiFw2ShohizeiKbnLogicGW).GetShiwakeShohizeiKbnDefaultDBLess2(
            UserContext, inputData, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID, YosoShikibetsuShohizeiKbnData, kanjoData, hojoData, bumonData, KomonsakiEarlyShohizeiInfo, FwkZeiritsuData)

        Return result
    End Function

    ''' <summary>
    ''' Builds the per-tax-category default request from the given categories with ShoriKbn "0" and
    ''' the selector's period kind. denpyoDate and yosokbn go straight to the gateway.
    ''' </summary>
    Private Function CallKazeiKbnBetsuShohizeiKbnDefault(ByVal denpyoDate As DateTime, ByVal yosokbn As String, ByVal inputKbn As String, ByVal zeiritsuKbn As String, ByVal kazeiKbn As Integer, ByVal seikyuKbn As String) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
        Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(ValidDate)
        Dim inputData As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData
        inputData.KazeiKbnDs = KazeiKbnData
        inputData.ShoriKbn = "0"
        inputData.InputKbn = inputKbn
        inputData.ZeiritsuKbn = zeiritsuKbn
        inputData.KazeiKbn = kazeiKbn
        inputData.SeikyuKbn = seikyuKbn
        inputData.KiKbn = GetsujiSelectorKiKbn
        Return (New ZaiFw2ShohizeiKbnLogicGW).GetKazeiKbnbetsuShohizeiKbnDefault(UserContext, inputData, denpyoDate, KomonsakiInfoData, KomonsakiEarlyShohizeiInfo, BasicInfoData, yosokbn)
    End Function

    ''' <summary>
    ''' Fills the tax fields from the split result: row 0 Kingaku goes to the tax-excluded box and
    ''' row 1 Kingaku to the tax box. When no split happens, both the tax category and the tax
    ''' amount are cleared.
    ''' </summary>
    Private Sub CalcShohizeigaku(Optional ByVal isKakunin As Boolean = False)
        Dim bunriResult As ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri(False, Nothing)

        If bunriResult.BunriKbn Then
            Me.txtShohizeiKbn.Text = bunriResult.HanteiKbn

            ' The tax box is written only when it is view-only, overwritable but not overwritten,
            ' or not overwritable and empty, so an amount the user typed survives.
            If Me.txtShohizeigaku.ViewOnly OrElse (Me.txtShohizeigaku.UseOverWrite AndAlso Me.txtShohizeigaku.IsOverWrite = False) OrElse (Not Me.txtShohizeigaku.UseOverWrite AndAlso Me.txtShohizeigaku.Text = String.Empty) Then
                ' Row 1 is read only when row 0 is nonzero. A zero row 0 clears the tax box
                ' instead.
                If bunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku = 0 Then
                    Me.txtShohizeigaku.Clear()
                Else
                    Me.txtShohizeigaku.CalculateValue = bunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku
                End If
            End If

            If Me.txtZeinukiKingaku.Visible Then
                Me.txtZeinukiKingaku.CalculateValue = bunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku
            End If
        Else
            Me.txtShohizeiKbn.Clear()
            Me.txtShohizeigaku.Clear()
        End If
    End Sub

    Private Function GetKanjoKamokuData() As ZaiKanjoKamokuData
        Dim kanjoData As ZaiKanjoKamokuData = New ZaiKanjoKamokuData
        Dim selectedKanjoKariKari As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim selectedKanjoKariKashi As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' For FukugoKashi the debit account comes from ShokuchiKamokuRow instead of the debit
        ' control. For FukugoKari the credit account comes from it instead.
        If InputType = TorihikiType.FukugoKashi Then
            selectedKanjoKariKari = ShokuchiKamokuRow
        Else
            selectedKanjoKariKari = Me.uclKariKamokuCode.GetSelectRow()
        End If

        If InputType = TorihikiType.FukugoKari Then
            selectedKanjoKariKashi = ShokuchiKamokuRow
        Else
            selectedKanjoKariKashi = Me.uclKashiKamokuCode.GetSelectRow()
        End If

        If Not selectedKanjoKariKari Is Nothing Then
            kanjoData.M_ZaiKanjoKamoku.ImportRow(selectedKanjoKariKari)
        End If

        ' At most two rows are imported. The credit row is skipped when its KamokuNaibuID equals
        ' the debit row's. Example: both sides on account 10 gives one row, and 10 and 20 give
        ' two.
        If Not selectedKanjoKariKashi Is Nothing Then
            If Not selectedKanjoKariKari Is Nothing Then
                If selectedKanjoKariKari.KamokuNaibuID <> selectedKanjoKariKashi.KamokuNaibuID Then
                    kanjoData.M_ZaiKanjoKamoku.ImportRow(selectedKanjoKariKashi)
                End If
            Else
                kanjoData.M_ZaiKanjoKamoku.ImportRow(selectedKanjoKariKashi)
            End If
        End If

        Return kanjoData
    End Function

    ''' <summary>
    ''' Always reads both sub-account controls with no compound-entry substitution. The credit row
    ''' is skipped only when both KamokuNaibuID and HojoNaibuID match the debit row.
    ''' </summary>
    Private Function GetHojoKamokuData() As ZaiHojoKamokuData
        Dim hojoData As ZaiHojoKamokuData = New ZaiHojoKamokuData
        Dim selectedKamokuKariKari As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow()
        Dim selectedKamokuKariKashi As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow()
        Dim selectedHojoKariKari As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKariHojoCode.GetSelectRow()
        Dim selectedHojoKariKashi As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKashiHojoCode.GetSelectRow()
        '保存用データを作成
        If Not selectedHojoKariKari Is Nothing Then
            hojoData.M_ZaiHojoKamoku.ImportRow(selectedHojoKariKari)
        End If
        If Not selectedHojoKariKashi Is Nothing Then
            If Not selectedHojoKariKari Is Nothing Then
                If selectedHojoKariKari.KamokuNaibuID <> selectedHojoKariKashi.KamokuNaibuID OrElse selectedHojoKariKari.HojoNaibuID <> selectedHojoKariKashi.HojoNaibuID Then
                    hojoData.M_ZaiHojoKamoku.ImportRow(selectedHojoKariKashi)
                End If
            Else
                hojoData.M_ZaiHojoKamoku.ImportRow(selectedHojoKariKashi)
            End If
        End If
        Return hojoData
    End Function

    ''' <summary>
    ''' Same pattern for departments: the credit row is added unless its BumonNaibuID equals the
    ''' debit one.
    ''' </summary>
    Private Function GetBumonData() As CmmZaiKomonsakiBumonInfoData
        Dim bumonData As CmmZaiKomonsakiBumonInfoData = New CmmZaiKomonsakiBumonInfoData
        Dim selectedBumonKari As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Me.uclKariBumonCode.GetSelectRow()
        Dim selectedBumonKashi As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Me.uclKashiBumonCode.GetSelectRow()

        If Not selectedBumonKari Is Nothing Then
            bumonData.M_CmmZaiKomonsakiBumonInfo.ImportRow(selectedBumonKari)
        End If
        If Not selectedBumonKashi Is Nothing Then
            If Not selectedBumonKari Is Nothing Then
                If selectedBumonKari.BumonNaibuID <> selectedBumonKashi.BumonNaibuID Then
                    bumonData.M_CmmZaiKomonsakiBumonInfo.ImportRow(selectedBumonKashi)
                End If
            Else
                bumonData.M_CmmZaiKomonsakiBumonInfo.ImportRow(selectedBumonKashi)
            End If
        End If
        Return bumonData
    End Function

    ''' <summary>
    ''' 消費税区分のデフォルトデータを設定します
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <remarks></remarks>
    Private Sub SetShohizeiKbnDefaultSettei(ByVal sender As Object)
        ' Acts only when the previous input category was "1" or "2" and the new value is "0".
        ' sender must be a ZaiFwSwInputKbnTextEditor for the cast, and any sender other than the
        ' debit editor is treated as the credit side.
        If ("1".Equals(beforeInputKbn) OrElse "2".Equals(beforeInputKbn)) AndAlso "0".Equals(CType(sender, ZaiFwSwInputKbnTextEditor).DBValue) Then '入力区分を"0.なし"に変更するとき
            '税率区分・課税区分・請求区分をクリア
            If sender Is uclKariInputKbn Then
                ' Rate category "0", tax category 0 and claim category "2" are set before the
                ' summary is converted, so the conversion sees the cleared tax category.
                uclKariZeiritsuKbn.DBValue = "0"
                uclKariKazeiKbn.DBValue = 0
                uclKariSeikyuKbn.DBValue = "2"
                'tokuteiキーが含まれる摘要を変換する
                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))
            Else
                ' The argument order is swapped here so that the changed side's tax category is
                ' always passed first.
                uclKashiZeiritsuKbn.DBValue = "0"
                uclKashiKazeiKbn.DBValue = 0
                uclKashiSeikyuKbn.DBValue = "2"
                'tokuteiキーが含まれる摘要を変換する
                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue), NullReplace.NInt(Me.uclKariKazeiKbn.DBValue))
            End If
        End If
    End Sub

    ''' <summary>
    ''' 消費税関連項目にタブストップするかを判定します
    ''' </summary>
    ''' <param name="sender">対象コントロール</param>
    ''' <param name="isInputSettei">入力設定による判定のみ行うとき、True</param>
    ''' <returns>タブストップするとき、True</returns>
    Private Function IsShohizeiTabStop(ByVal sender As Object, Optional ByVal isInputSettei As Boolean = False) As Boolean
        ' Any control outside the debit group is handled as the credit side.
        Dim inputKbn As Object
        Dim kazeiKbn As Integer
        Dim isTabStop As Boolean = False
        If sender Is uclKariInputKbn OrElse sender Is uclKariZeiritsuKbn OrElse sender Is uclKariKazeiKbn OrElse sender Is uclKariSeikyuKbn Then
            inputKbn = uclKariInputKbn.DBValue
            kazeiKbn = NullReplace.NInt(uclKariKazeiKbn.DBValue)
        Else
            inputKbn = uclKashiInputKbn.DBValue
            kazeiKbn = NullReplace.NInt(uclKashiKazeiKbn.DBValue)
        End If

        ' In Edit mode with an input category set, the field always stops, unless isInputSettei
        ' asks for the input-setting rule only.
        If Not isInputSettei AndAlso CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Edit AndAlso inputKbn IsNot DBNull.Value Then
            isTabStop = True
        Else
            ' Only the tax and rate controls have per-field flags. The field is skipped only when
            ' its input setting is "2", its flag is off and the move is forward.
            Dim tabStopSetting As Boolean = False
            If sender Is uclKariKazeiKbn Then
                tabStopSetting = tabStopKariKazeiKbn
            ElseIf sender Is uclKariZeiritsuKbn Then
                tabStopSetting = tabStopKariZeiritsuKbn
            ElseIf sender Is uclKashiKazeiKbn Then
                tabStopSetting = tabStopKashiKazeiKbn
            ElseIf sender Is uclKashiZeiritsuKbn Then
                tabStopSetting = tabStopKashiZeiritsuKbn
            End If
            If GetInputSettei(sender).Equals("2") AndAlso Not tabStopSetting AndAlso isForwardTabMove Then
                isTabStop = False
            Else
                isTabStop = True
            End If
        End If

        ' For claim-category fields on a forward move this overrides the earlier result. Example:
        ' Edit mode, debit claim field, and GetSeikyuKbn returning "2" still gives False.
        If Not isInputSettei AndAlso isForwardTabMove Then
            If sender Is uclKariSeikyuKbn OrElse sender Is uclKashiSeikyuKbn Then
                If "2".Equals(GetSeikyuKbn(kazeiKbn)) Then
                    isTabStop = False
                Else
                    isTabStop = True
                End If
            End If
        End If
        Return isTabStop
    End Function

End Class
