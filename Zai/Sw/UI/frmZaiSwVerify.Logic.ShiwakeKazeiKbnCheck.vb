' Builds tax input from the journal entry form, sends it to service gateways and writes the
' results back into the form's tax controls. CalcShohizeigaku drives the main path:
' GetInputAreaZeigakuBunriData turns the entry controls into one journal row,
' CallZeigakuShiwakeBunri copies that row into the shared zeigakuShiwakeBunriInputData, refreshes
' SeikyuKbnData for the row's date and decides whether the typed tax amount is passed as an
' override, and the returned rows fill the tax and net amount boxes. Most field reads take the
' "Pre" control when isPre is True, or when the current control is empty and Mode is False. Other
' members check tax classifications through a gateway, pick default values by debit or credit
' side, merge pending datasets into the accumulated ones, write special-case names into
' txtKakuchoTekiyo, and flag stored rows whose tax amount counts as manually entered.
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2KanjoKamokuDBAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2KeihiDBAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwSeikyuKbnLogicGW
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2ShohizeiKbnLogicGW
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ShohizeiLogicGW
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2ZeigakuLogicGW
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiSwVerify
    Inherits Zai.Fw.UI.frmZaiFwFormBase


    ''' <summary>
    ''' Packs the form's cached tax class, tax class setting and tax rate datasets, plus the given
    ''' journal data, into one input object. It then returns the integer result of
    ''' IsShiwakeKazeiKbnErrorDBLess2 unchanged, so the meaning of each value is set by that
    ''' gateway. isAllCheck is passed through as the last argument.
    ''' </summary>
    Private Function CallKazeiKbnErrCheckLogic(ByVal shiwakeData As Zai.Fw.Data.ZaiShiwakeDenpyoData, _
                                               Optional ByVal isAllCheck As Boolean = False) As Integer
        Dim InputData As Zai.Fw2.Data.ZaiFw2ShiwakeKazeiKbnErrCheckInputData
        InputData = New Zai.Fw2.Data.ZaiFw2ShiwakeKazeiKbnErrCheckInputData
        InputData.KazeiKbnDs = Me.kazeiKbnData
        InputData.KazeiKbnSetteiDs = Me.kazeiKbnSetteiData
        InputData.ZeiritsuDs = Me.zeiritsuData
        InputData.CShiwakeDs = shiwakeData
        ' ShoriKbn is always 0 here, whichever caller or isAllCheck value is used.
        InputData.ShoriKbn = 0
        ' Reads row 0 of M_ZaiBasicInfo, so basicInfoData must already hold at least one row or
        ' this line throws.
        InputData.UseBeforeTermNewTax = basicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax

        Return New Zai.Fw2.UI.ServiceGateway.ZaiFw2ShohizeiKbnLogicGW().IsShiwakeKazeiKbnErrorDBLess2(UserContext, _
                                                                                              InputData, _
                                                                                              Me.KariukeShohizeiNaibuID, _
                                                                                              Me.KaribaraiShohizeiNaibuID, _
                                                                                              Me.YosoShikibetsu, _
                                                                                              Me.KanjoKamokuData, _
                                                                                              Me.hojoKamokuData, _
                                                                                              Me.komonsakiInfoData, _
                                                                                              Me.komonsakiEarlyShohizeiInfoData, _
                                                                                              Me.basicInfoData, _
                                                                                              Nothing, _
                                                                                              isAllCheck)
    End Function

    ''' <summary>
    ''' Returns one default field from the gateway output for one side of the entry. Karikata
    ''' selects the Kari fields and any other mode selects the Kashi fields.
    ''' </summary>
    Private Function GetDefaulteData(ByVal mode As KariKashiKbn, _
                                    ByVal column As ShohizeiKbnDefaultDataType, _
                                    ByVal data As Zai.Fw2.Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData) As String
        If mode = KariKashiKbn.Karikata Then
            Select Case column
                Case ShohizeiKbnDefaultDataType.Input
                    Return data.KariInputKbn
                Case ShohizeiKbnDefaultDataType.Zeiritsu
                    Return data.KariZeiritsuKbn
                Case ShohizeiKbnDefaultDataType.Kazei
                    ' The Kazei value is converted with ToString, while the Input, Zeiritsu and
                    ' Seikyu fields are returned as they are.
                    Return data.KariKazeiKbn.ToString
                Case ShohizeiKbnDefaultDataType.Seikyu
                    Return data.KariSeikyuKbn
            End Select
        Else
            ' If column matches no case on either side, the function ends without a Return and
            ' yields Nothing.
            Select Case column
                Case ShohizeiKbnDefaultDataType.Input
                    Return data.KashiInputKbn
                Case ShohizeiKbnDefaultDataType.Zeiritsu
                    Return data.KashiZeiritsuKbn
                Case ShohizeiKbnDefaultDataType.Kazei
                    Return data.KashiKazeiKbn.ToString
                Case ShohizeiKbnDefaultDataType.Seikyu
                    Return data.KashiSeikyuKbn
            End Select
        End If
    End Function
    ''' <summary>
    ''' 税額按分ロジックをコールする
    ''' </summary>
    ''' <param name="shiwakeRow">税込金額を含む仕訳行（消費税金額は含めない）</param>
    ''' <param name="shohizeigaku">消費税額の上書き設定値</param>
    Private Function CallZeigakuShiwakeBunri(ByVal shiwakeRow As Zai.Fw.Data.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow, _
                                             ByVal shohizeigaku As Decimal?) As Zai.Fw2.Data.ZaiFw2ZeigakuShiwakeBunriOutputData
        ' zeigakuShiwakeBunriInputData is a form-level object reused on every call, so it is
        ' cleared first so that the gateway only ever sees the single row added below.
        zeigakuShiwakeBunriInputData.CShiwakeDs.Clear()
        Dim row As Zai.Fw.Data.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = zeigakuShiwakeBunriInputData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        ' The values are copied into a new row because shiwakeRow was created by another table and
        ' cannot be added to this one directly. Later changes to this copy do not affect
        ' shiwakeRow.
        row.ItemArray = shiwakeRow.ItemArray
        zeigakuShiwakeBunriInputData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)

        ' Reloads the seikyu classification list for this row's date, or for TsukiToDate when the
        ' date is null, so that the rule lookups below match the row's period.
        UpdateSeikyuKbnData(If(Not row.IsDenpyoDateNull, row.DenpyoDate, TsukiToDate))
        Dim isKariKamotsu As Boolean = KazeiKbnKamotsuList.Contains(row.KariKazeiKbn)
        Dim isKashiKamotsu As Boolean = KazeiKbnKamotsuList.Contains(row.KashiKazeiKbn)
        ' seikyukbnerr becomes True when the rule for code "60", or failing that the rule for code
        ' "014", has ControlKbn "2". A missing rule counts as not set.
        Dim ruleData As Zai.Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = "60")
        Dim ruleData2 As Zai.Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = "014")      'V1.10 請求区分追加
        Dim seikyukbnerr As Boolean = False
        If ruleData IsNot Nothing AndAlso ruleData.ControlKbn = "2" Then
            seikyukbnerr = True
        ElseIf ruleData2 IsNot Nothing AndAlso ruleData2.ControlKbn = "2" Then                                                  'V1.10 請求区分追加
            seikyukbnerr = True                                                                                                 'V1.10 請求区分追加
        End If                                                                                                                  'V1.10 請求区分追加
        ' The typed tax amount is only used as an override when neither side's tax class is in
        ' KazeiKbnKamotsuList. Otherwise Nothing is passed and the gateway works out the tax
        ' itself.
        If Not isKariKamotsu AndAlso Not isKashiKamotsu Then
            ' Example: IsZeigakuOverWrite False, IsZeigakuDenpyoOmit True, KariInputKbn "1" and
            ' seikyukbnerr False make the condition True, so shohizeigaku is passed on. The same
            ' row with seikyukbnerr True gets Nothing.
            If row.IsZeigakuOverWrite OrElse _
                (row.IsZeigakuDenpyoOmit AndAlso _
                    (row.KariInputKbn = "1" OrElse row.KashiInputKbn = "1") AndAlso _
                    Not seikyukbnerr) = True Then
                ' shohizeigaku can itself be Nothing, for example when the tax box is empty, and
                ' then no override reaches the gateway even on this branch.
                zeigakuShiwakeBunriInputData.OverWriteShohizeigaku = shohizeigaku
            Else
                zeigakuShiwakeBunriInputData.OverWriteShohizeigaku = Nothing
            End If
        Else
            zeigakuShiwakeBunriInputData.OverWriteShohizeigaku = Nothing
        End If
        ' The gateway output is returned as it is. CalcShohizeigaku reads its row 0 as the net
        ' amount and its row 1 as the tax amount.
        Return ZeigakuBunriGW.ZeigakuShiwakeBunriDBLess(UserContext, zeigakuShiwakeBunriInputData, _
                                                        KanjoKamokuData, _
        komonsakiEarlyShohizeiInfoData, _
        KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID)
    End Function

    ''' <summary>
    ''' Moves the pending entry and history data into the accumulated datasets only when isMerge is
    ''' set. The flag is reset either way, so a repeated call does nothing until isMerge is set
    ''' again.
    ''' </summary>
    Private Sub DataMerge()
        If isMerge Then
            allShiwakeData.Merge(shiwakeDenpyoData)
            allHistoryData.Merge(historyData)
            ' After a merge, shiwakeDenpyoData is Nothing, and GetInputAreaZeigakuBunriData needs
            ' it to create rows, so it has to be assigned again before that method runs.
            shiwakeDenpyoData = Nothing
            historyData = Nothing
        End If
        isMerge = False
    End Sub

#Region " 日付処理 "

    ''' <summary>
    ''' 各仕訳行にセットする伝票日付を取得する
    ''' </summary>
    Private Function GetDenpyoDateShiwakeAdd() As DateTime
        ' Uses only the current month and day boxes. When CheckHiduke returns a non-zero value for
        ' them, the date from TsukiToDate is used instead of a built date.
        Dim month As Integer = CType(txtDenpyoDateMonth.CalculateValue, Integer)
        Dim day As Integer = CType(txtDenpyoDateDay.CalculateValue, Integer)

        If Me.CheckHiduke(month, day) = 0 Then
            Return Me.GappiToNengetsu(CType(txtDenpyoDateMonth.CalculateValue, Integer), _
                                      CType(txtDenpyoDateDay.CalculateValue, Integer))
        Else
            Return Me.TsukiToDate()
        End If
    End Function
    ''' <summary>
    ''' 各入力に対する伝票日付を返す
    ''' </summary>
    Private Function GetDenpyoDate(Optional ByVal isPre As Boolean = False) As DateTime
        ' Month and day fall back to the Pre boxes separately. For example, with Mode False, month
        ' 4 and day 0, the result uses month 4 with the day from txtPreDenpyoDateDay. Any pair
        ' that CheckHiduke rejects falls back to TsukiToDate.
        Dim month As Integer = If((isPre OrElse (txtDenpyoDateMonth.CalculateValue = 0 AndAlso Not Me.Mode)), CType(txtPreDenpyoDateMonth.CalculateValue, Integer), CType(txtDenpyoDateMonth.CalculateValue, Integer))
        Dim day As Integer = If((isPre OrElse (txtDenpyoDateDay.CalculateValue = 0 AndAlso Not Me.Mode)), CType(txtPreDenpyoDateDay.CalculateValue, Integer), CType(txtDenpyoDateDay.CalculateValue, Integer))

        If Me.CheckHiduke(month, day) = 0 Then
            Return Me.GappiToNengetsu(month, day)
        Else
            Return Me.TsukiToDate()
        End If
    End Function

#End Region

#Region " 請求区分処理 "
    ''' <summary>
    ''' Replaces _SeikyuKbnData with the gateway's list for targetDate, or for TsukiToDate when no
    ''' date is given. Two options from basicInfoData row 0 are passed along with the date.
    ''' CallZeigakuShiwakeBunri calls this before it looks up rules.
    ''' </summary>
    Private Sub UpdateSeikyuKbnData(Optional ByVal targetDate As DateTime? = Nothing)
        Me._SeikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, _
                                                          If(targetDate.HasValue, _
                                                             CType(targetDate, DateTime), _
                                                             Me.TsukiToDate), _
                                                          Me.basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, _
                                                          Me.basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
    End Sub
#End Region

#Region " 消費税額の設定処理 "

    ''' <summary>
    ''' 消費税額の設定処理
    ''' </summary>
    Private Sub CalcShohizeigaku(ByVal isPre As Boolean, ByVal isShohizeigakuEmptySet As Boolean)
        ' 入力エリアに入力されている情報を取得
        Dim shohizeiKbnControl As Framework.UI.JalnorexTextEditor
        Dim shohizeigakuControl As Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
        Dim zeinukiKingakuControl As Framework.UI.JalnorexNumericEditor
        ' For the current area, the tax class control is only used when Mode is True. Otherwise it
        ' stays Nothing, and the class text is never written or cleared below.
        If isPre Then
            shohizeiKbnControl = Me.txtPreShohizeiKbn
            shohizeigakuControl = Me.txtPreShohizeigaku
            zeinukiKingakuControl = Me.txtPreZeinukiKingaku
        Else
            shohizeiKbnControl = If(Mode, txtShohizeiKbn, Nothing)
            shohizeigakuControl = Me.txtShohizeigaku
            zeinukiKingakuControl = Me.txtZeinukiKingaku
        End If

        ' When the tax box is empty, clearing was not requested and Mode is False, the method
        ' returns at once and leaves every control unchanged.
        If Not isShohizeigakuEmptySet AndAlso shohizeigakuControl.Text.Equals(String.Empty) AndAlso Not Mode Then
            Exit Sub
        End If

        Dim inputShiwakeRow As Zai.Fw.Data.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = GetInputAreaZeigakuBunriData(isPre)
        ' A DBNull tax box becomes Nothing, so no override is passed. Otherwise its CalculateValue
        ' is offered as the override, and CallZeigakuShiwakeBunri may still drop it.
        Dim zeigakuBunriResult As Zai.Fw2.Data.ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri(inputShiwakeRow, _
                                                                                                              If((shohizeigakuControl.DBValue Is DBNull.Value), CType(Nothing, Decimal?), shohizeigakuControl.CalculateValue))

        ' When the gateway reports no split, the tax class box (if used) and the tax box are both
        ' cleared.
        If zeigakuBunriResult.BunriKbn Then
            If shohizeiKbnControl IsNot Nothing Then
                shohizeiKbnControl.Text = zeigakuBunriResult.HanteiKbn
            End If
            ' 消費税額コントロールへの代入判定
            If Not shohizeigakuControl.ViewOnly Then
                ' The tax box is left alone in two cases: when it supports overwrite but is not
                ' overwritten, or when it does not support overwrite and already has text. In
                ' every other case it receives the computed value.
                If shohizeigakuControl.UseOverWrite AndAlso Not shohizeigakuControl.IsOverWrite Then
                    'do nothing
                ElseIf Not shohizeigakuControl.UseOverWrite AndAlso shohizeigakuControl.Text <> String.Empty Then
                    'do nothing
                Else
                    ' A row 0 amount of 0 clears the tax box instead of writing row 1. Row 1 is
                    ' only read when row 0 is non-zero.
                    If zeigakuBunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku = 0 Then
                        shohizeigakuControl.Clear()
                    Else
                        shohizeigakuControl.CalculateValue = zeigakuBunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku
                    End If

                End If
            End If
            ' The net amount box is only filled while it is visible, and the tax box is filled
            ' independently of this.
            If zeinukiKingakuControl.Visible Then
                zeinukiKingakuControl.CalculateValue = zeigakuBunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku
            End If
        Else
            If shohizeiKbnControl IsNot Nothing Then
            shohizeiKbnControl.Clear()
            End If
            shohizeigakuControl.Clear()
        End If
    End Sub

#End Region

    Private Function GetInputAreaZeigakuBunriData(ByVal isPre As Boolean) As Zai.Fw.Data.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        ' Builds a detached row from shiwakeDenpyoData that is never added to any table; it only
        ' carries input to the split calculation. SerialNumber is fixed at 0.
        Dim row As Zai.Fw.Data.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = Me.shiwakeDenpyoData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        'V2.10 2018/01/16 消費税対応 カスタマイズ対応もれ修正 Start
        '本来管理しているのはCodeではなくID
        '既にCodeはUserContextより無くなったため修正
        row.JimushoID = UserContext.JimushoID
        'V2.10 2018/01/16 消費税対応 カスタマイズ対応もれ修正 End
        row.NaibuID = UserContext.Komonsaki.NaibuID
        row.SerialNumber = 0

        ' Every field below follows the same pattern: use the Pre control when isPre is True, or
        ' when the current control is empty and Mode is False.
        row.DenpyoNumber = If((isPre OrElse (txtDenpyoNumber.Text.Equals(String.Empty) AndAlso Not Mode)), _
                              NullReplace.NInt(txtPreDenpyoNumber.CalculateValue), _
                              NullReplace.NInt(txtDenpyoNumber.CalculateValue))
        row.DenpyoDate = Me.GetDenpyoDate(isPre)
        ' For account, sub-account and department codes, an empty control is recognised by an ID
        ' of -1 rather than by empty text.
        row.KariKamokuNaibuID = If((isPre OrElse (txtKariKamokuCode.GetKamokuNaibuID = -1 AndAlso Not Mode)), _
                              uclPreKariKamokuCode.GetKamokuNaibuID, _
                              txtKariKamokuCode.GetKamokuNaibuID)
        row.KariHojoNaibuID = If((isPre OrElse (txtKariHojoCode.GetHojoNaibuID = -1 AndAlso Not Mode)), _
                              uclPreKariHojoCode.GetHojoNaibuID, _
                              txtKariHojoCode.GetHojoNaibuID)
        row.KariBumonNaibuID = If((isPre OrElse (txtKariBumonCode.GetBumonNaibuID = -1 AndAlso Not Mode)), _
                              uclPreKariBumonCode.GetBumonNaibuID, _
                              txtKariBumonCode.GetBumonNaibuID)
        row.KariInputKbn = If((isPre OrElse (txtKariInputKbn.Text.Equals(String.Empty) AndAlso Not Mode)), txtPreKariInputKbn.Text, txtKariInputKbn.Text)
        row.KariZeiritsuKbn = If((isPre OrElse (txtKariZeiritsuKbn.Text.Equals(String.Empty) AndAlso Not Mode)), txtPreKariZeiritsuKbn.Text, txtKariZeiritsuKbn.Text)
        ' For tax class, an empty control is recognised by a DBNull DBValue. NullReplace.NInt then
        ' converts the chosen value.
        row.KariKazeiKbn = If((isPre OrElse (CBool(txtKariKazeiKbn.DBValue.Equals(System.DBNull.Value)) AndAlso Not Mode)), _
                              NullReplace.NInt(txtPreKariKazeiKbn.DBValue), _
                              NullReplace.NInt(txtKariKazeiKbn.DBValue))
        ' The seikyu code text is converted through GetSeikyuKbnWithCode before it is stored in
        ' NKariSeikyuKbn.
        row.NKariSeikyuKbn = Me.GetSeikyuKbnWithCode(If((isPre OrElse (txtKariSeikyuKbn.Text.Equals(String.Empty) AndAlso Not Mode)), txtPreKariSeikyuKbn.Text, txtKariSeikyuKbn.Text))
        row.KashiKamokuNaibuID = If((isPre OrElse (txtKashiKamokuCode.GetKamokuNaibuID = -1 AndAlso Not Mode)), _
                              uclPreKashiKamokuCode.GetKamokuNaibuID, _
                              txtKashiKamokuCode.GetKamokuNaibuID)
        row.KashiHojoNaibuID = If((isPre OrElse (txtKashiHojoCode.GetHojoNaibuID = -1 AndAlso Not Mode)), _
                              uclPreKashiHojoCode.GetHojoNaibuID, _
                              txtKashiHojoCode.GetHojoNaibuID)
        row.KashiBumonNaibuID = If((isPre OrElse (txtKashiBumonCode.GetBumonNaibuID = -1 AndAlso Not Mode)), _
                              uclPreKashiBumonCode.GetBumonNaibuID, _
                              txtKashiBumonCode.GetBumonNaibuID)
        row.KashiInputKbn = If((isPre OrElse (txtKashiInputKbn.Text.Equals(String.Empty) AndAlso Not Mode)), txtPreKashiInputKbn.Text, txtKashiInputKbn.Text)
        row.KashiZeiritsuKbn = If((isPre OrElse (txtKashiZeiritsuKbn.Text.Equals(String.Empty) AndAlso Not Mode)), txtPreKashiZeiritsuKbn.Text, txtKashiZeiritsuKbn.Text)
        row.KashiKazeiKbn = If((isPre OrElse (CBool(txtKashiKazeiKbn.DBValue.Equals(System.DBNull.Value)) AndAlso Not Mode)), _
                               NullReplace.NInt(txtPreKashiKazeiKbn.DBValue), _
                               NullReplace.NInt(txtKashiKazeiKbn.DBValue))
        row.NKashiSeikyuKbn = Me.GetSeikyuKbnWithCode(If((isPre OrElse (txtKashiSeikyuKbn.Text.Equals(String.Empty) AndAlso Not Mode)), txtPreKashiSeikyuKbn.Text, txtKashiSeikyuKbn.Text))
        ' Unlike the other fields, Not Mode also applies to isPre here. When Mode is True, the
        ' current amount is used even if isPre is True.
        row.NKingaku = If((isPre OrElse (CBool(txtKingaku.DBValue Is DBNull.Value)) AndAlso Not Mode), txtPreKingaku.DBValue, txtKingaku.DBValue)
        ' With Mode False and a current entry present, the omit flag comes from that entry;
        ' otherwise it comes from the ZeinukiOmitZeiShiwakeKbn default in basicInfoData.
        row.IsZeigakuDenpyoOmit = If(Not Me.Mode AndAlso Not Me.CurrentShiwakeDenpyo Is Nothing, CurrentShiwakeDenpyo.IsZeigakuDenpyoOmit, Me.basicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn)
        ' The flag is read from the Pre tax box only when isPre is True and Mode is False. It is
        ' True only if the box supports overwrite, is overwritten and is not read-only.
        row.IsZeigakuOverWrite = If(isPre AndAlso Not Me.Mode, _
                                    Me.txtPreShohizeigaku.UseOverWrite AndAlso Me.txtPreShohizeigaku.IsOverWrite AndAlso Not Me.txtPreShohizeigaku.ReadOnly, _
                                    Me.txtShohizeigaku.UseOverWrite AndAlso Me.txtShohizeigaku.IsOverWrite AndAlso Not Me.txtShohizeigaku.ReadOnly)


        Return row
    End Function

    ''' <summary>
    ''' Me(seikyuKbn) finds the seikyu rule. tokureiName is written into txtKakuchoTekiyo only when
    ''' that rule exists, its ControlKbn is "1" and the name is not empty.
    ''' </summary>
    Private Sub SetTokureiName(ByVal seikyuKbn As String, ByVal tokureiName As String)
        Dim seikyuData As Zai.Fw.Data.ZaiFwSeikyuKbnData = Me(seikyuKbn)
        If seikyuData IsNot Nothing AndAlso seikyuData.ControlKbn = "1" AndAlso Not tokureiName = String.Empty Then
            Me.txtKakuchoTekiyo.Text = tokureiName
        End If
    End Sub

    ''' <summary>
    ''' Finds both sides' tax class rows by office ID, client ID and tax class. When the current
    ''' control is empty and Mode is False, the Pre control supplies the tax class, and there is no
    ''' isPre switch.
    ''' </summary>
    Public Sub SetInvoiceTokurei(value As String)
        Dim kazeiKbnKari As Zai.Fw.Data.ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Nothing
        kazeiKbnKari = kazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(
            UserContext.JimushoID,
            UserContext.Komonsaki.NaibuID,
            If(CBool(txtKariKazeiKbn.DBValue.Equals(System.DBNull.Value)) AndAlso Not Mode,
                NullReplace.NInt(txtPreKariKazeiKbn.DBValue),
                NullReplace.NInt(txtKariKazeiKbn.DBValue))
        )
        Dim kazeiKbnKashi As Zai.Fw.Data.ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Nothing
        kazeiKbnKashi = kazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(
            UserContext.JimushoID,
            UserContext.Komonsaki.NaibuID,
            If(CBool(txtKashiKazeiKbn.DBValue.Equals(System.DBNull.Value)) AndAlso Not Mode,
                NullReplace.NInt(txtPreKashiKazeiKbn.DBValue),
                NullReplace.NInt(txtKashiKazeiKbn.DBValue))
        )
        ' AndAlso binds tighter than OrElse, so it is enough that either side has a found row with
        ' SeikyuYukoKbn set.
        If kazeiKbnKari IsNot Nothing AndAlso kazeiKbnKari.SeikyuYukoKbn OrElse
            kazeiKbnKashi IsNot Nothing AndAlso kazeiKbnKashi.SeikyuYukoKbn Then
            Dim setFlag As Boolean = False
            Dim tempSeikyuKbnKari As String = If(txtKariSeikyuKbn.Text.Equals(String.Empty) AndAlso Not Mode, txtPreKariSeikyuKbn.Text, txtKariSeikyuKbn.Text)
            Dim tempSeikyuKbnKashi As String = If(txtKashiSeikyuKbn.Text.Equals(String.Empty) AndAlso Not Mode, txtPreKashiSeikyuKbn.Text, txtKashiSeikyuKbn.Text)
            ' A missing seikyu code is replaced by an empty ZaiFwSeikyuKbnData, so reading
            ' ControlKbn below never touches Nothing.
            Dim seikyuKbnDataKari As Zai.Fw.Data.ZaiFwSeikyuKbnData = If(
                SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = tempSeikyuKbnKari),
                New Zai.Fw.Data.ZaiFwSeikyuKbnData)
            Dim seikyuKbnDataKashi As Zai.Fw.Data.ZaiFwSeikyuKbnData = If(
                SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = tempSeikyuKbnKashi),
                New Zai.Fw.Data.ZaiFwSeikyuKbnData)
            Dim zeirituKbnData As Zai.Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = "16")
            ' value is only written when an entry with code "16" exists in SeikyuKbnData and
            ' either side's seikyu rule has ControlKbn "1".
            If zeirituKbnData IsNot Nothing Then
                ' Or evaluates both sides, which works here because both objects are always
                ' non-null after the replacement above.
                If seikyuKbnDataKari.ControlKbn = "1" Or seikyuKbnDataKashi.ControlKbn = "1" Then
                    setFlag = True
                End If
            End If
            If setFlag Then
                ' value is written as it is, so an empty string clears txtKakuchoTekiyo.
                txtKakuchoTekiyo.Text = value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Marks the row's tax amount as manually entered when every condition below holds, which
    ''' matches when CallZeigakuShiwakeBunri would use an override. Example: omit flag True,
    ''' KariInputKbn "1", Kingaku 1000, all four tax amounts 0 and neither tax class in
    ''' KazeiKbnKamotsuList gives True. The row object is changed in place, and a row that is
    ''' already marked is left alone.
    ''' </summary>
    Private Sub AdjustZeigakuOverWrite(ByRef rowDenpyo As Zai.Fw.Data.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow)
        'V2.11 自動補正で更新されるとOverWrite（手入力）フラグが切り替わってしまう
        'ことによる不具合を修正　そのため消費税額の自動補正による仕訳更新処理は削除
        'V2.9 2018/09/25 課税取引（本則課税）をSQLを使って抽出する前に、仕訳更新処理を実行する
        '消費税額を自動補正するブロックを追加
        If Not rowDenpyo.IsZeigakuOverWrite Then
            If rowDenpyo.IsZeigakuDenpyoOmit Then
                If rowDenpyo.KariInputKbn = "1" OrElse rowDenpyo.KashiInputKbn = "1" Then
                    If rowDenpyo.Kingaku <> 0 Then
                        If rowDenpyo.KariKariUkeShohizei = 0 AndAlso rowDenpyo.KariKariBaraiShohizei = 0 AndAlso rowDenpyo.KashiKariUkeShohizei = 0 AndAlso rowDenpyo.KashiKariBaraiShohizei = 0 Then
                            If Not KazeiKbnKamotsuList.Contains(rowDenpyo.KariKazeiKbn) AndAlso Not KazeiKbnKamotsuList.Contains(rowDenpyo.KashiKazeiKbn) Then
                                rowDenpyo.IsZeigakuOverWrite = True
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

End Class
