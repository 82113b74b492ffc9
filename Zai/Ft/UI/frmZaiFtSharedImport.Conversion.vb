' Builds the journal grid's data from an import result. SmartDataToShiwakeData rebuilds
' shiwakeData one row per detail, picks accounts through GetMappingRow (rule filter and match) and
' SetMappingKamoku (writes one side), and binds the finished table to uclShiwakeInput. One scratch
' voucher row is reused for every detail to fetch default tax classes, so its fields are
' overwritten before each CallShohizeiKbnDefault call. The smart billing merge runs only after all
' rows exist, since it searches across rows.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

' Written for this build: the conversion the shared import (DataFileImportSatrt, ReMakeShiwakeData) calls and no
' file holds. Each accounting record of the service (smart storage, smart billing, or a BillOne file) gives one
' journal row per detail (one for the record when it has none), keyed by the record's FileID as the list row
' is. The own account comes from the own-account rules the mapping screens save for the record's data class
' and payment (M_ZaiSharedImportMapping, KamokuType "0": the first rule by priority whose trade name, contents
' and amount conditions the row meets, else the default rule, Renban 0), the counter account from the counter
' rules saved under that own rule (KamokuType "1", same Renban, by priority, else its default, AiteRenban 0).
' The own account is the debit side for passbook deposits and the billing data (receivables and their
' deposits), the credit side for what is paid (receipts, invoices, card statements, withdrawals). Tax classes
' follow the accounts' defaults, then the rules' own (ZaiFtUiUtil.SetMappinfShohizeiData), and the detail's tax
' rate; descriptions are set by SetTekiyoCategoryName and the counter rule (SetAiteMapTekiyo). A cancelled
' deposit lists the vouchers to delete (SetDeleteSihwakeData); smart billing rows are then merged per billing
' ledger (ModifySmartSeikyuKanriData). The receipt import's AnalysisShiwakeRowAdd does the same for analysed
' images.
Partial Public Class frmZaiFtSharedImport

    Private Sub SmartDataToShiwakeData(ByVal importData As ZaiFwSharedImportResultAccountingDataModel)
        ' Rows from any earlier import are discarded. A Nothing importData leaves an empty grid.
        shiwakeData = New CZaiShiwakeListInputControlUseData

        ' The scratch voucher is created and added once, so the data set passed to
        ' CallShohizeiKbnDefault always holds just this one row.
        Dim scratchDs As New ZaiShiwakeDenpyoData
        Dim scratch As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = scratchDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        scratch.JimushoID = UserContext.JimushoID
        scratch.NaibuID = UserContext.Komonsaki.NaibuID
        scratch.SerialNumber = 0
        scratchDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(scratch)

        ' order runs across all records, so SerialNumber and Narabijun number the whole import.
        ' For example, records with 2 and 3 details give 1 to 5. Cancelled deposits do not advance
        ' it.
        Dim order As Integer = 0
        For Each item As ZaiFwSharedImportAccountingModel In If(importData Is Nothing, New List(Of ZaiFwSharedImportAccountingModel), importData.Accountings)
            Dim tradeName As String = NullReplace.NStr(If(item.TradeName Is Nothing, Nothing, item.TradeName.Value))
            Dim memo As String = NullReplace.NStr(item.Memo)
            ' id prefers the billing number and falls back to FileID. It feeds descriptions and
            ' the delete lookup, while the row key is always FileID.
            Dim id As String = If(NullReplace.NStr(item.SeikyuNo) <> String.Empty, item.SeikyuNo, NullReplace.NStr(item.FileID))
            Dim tradeDate As Date = If(item.TradeDate Is Nothing, Date.MinValue, item.TradeDate.Value)
            Dim amount As Decimal = If(item.Amount Is Nothing, 0D, item.Amount.Value)

            ' A cancelled deposit adds no journal row here. It only goes to SetDeleteSihwakeData.
            If item.DataClass = ZaiFwConst.SharedImport.DataClass.DepositCancell.Value Then
                SetDeleteSihwakeData(id, tradeName, item.DataClass, NullReplace.NStr(item.Payment), False, NullReplace.NStr(item.UniqueKey), tradeDate, amount, memo)
                Continue For
            End If

            Dim details As List(Of ZaiFwSharedImportAccountingDitailModel) = If(item.Details, New List(Of ZaiFwSharedImportAccountingDitailModel))
            ' A record with no details, or a Nothing list, gets one detail numbered 1 with the
            ' record's date and amount. Its empty TaxRate makes the account defaults decide the
            ' tax rate below.
            If details.Count = 0 Then
                details = New List(Of ZaiFwSharedImportAccountingDitailModel) From {
                    New ZaiFwSharedImportAccountingDitailModel With {.DetailNo = 1, .TradeDate = tradeDate, .Amount = amount, .TaxRate = "", .Contents = ""}}
            End If

            For Each detail As ZaiFwSharedImportAccountingDitailModel In details
                order += 1
                Dim row = shiwakeData.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow
                row.UniqueKey = NullReplace.NStr(item.FileID)
                row.UniqueKeyNumber = detail.DetailNo
                row.UniqueKeySubNumber = 0
                row.UniqueKeyNumberForSort = detail.DetailNo
                ' Every field set after this call overrides whatever InitShiwakeListRow assigns to
                ' it.
                InitShiwakeListRow(row)
                row.SerialNumber = order
                row.Narabijun = order
                row.DenpyoDate = If(detail.TradeDate = Date.MinValue, tradeDate, detail.TradeDate)
                ' The sign is dropped, so -1200 is stored as 1200. The side comes from isJiKari,
                ' and the limits are those passed to CutDecimal.
                row.Kingaku = DecimalUtil.CutDecimal(Math.Abs(detail.Amount), 99999999999D, -99999999999D)
                row.DataClass = item.DataClass
                row.IsAutoAnalysis = item.IsAutoAnalysis
                ' MidB cuts by bytes, not characters, at 200.
                row.TradeName = Strings.MidB(tradeName, 1, 200)
                row.SeikyuNo = NullReplace.NStr(item.SeikyuNo)
                row.ZaiFtSharedImportResultAccountingSeikyuSakiCd = NullReplace.NStr(item.SeikyuSakiCd)
                row.InvoiceNumber = NullReplace.NStr(If(item.InvoiceNo Is Nothing, Nothing, item.InvoiceNo.Value))
                row.InvoiceName = NullReplace.NStr(item.InvoiceName)
                row.InvoiceStatus = NullReplace.NStr(item.InvoiceStatus)
                row.TelephoneNumber = NullReplace.NStr(If(item.TradeTel Is Nothing, Nothing, item.TradeTel.Value)).Replace("-", "")
                row.Path = NullReplace.NStr(item.ImageKey)
                row.FileName = NullReplace.NStr(item.FileName)
                ' A missing position or a page below 1 gives page 1.
                row.ImagePageNo = If(detail.Position Is Nothing, 1, Math.Max(1, detail.Position.Page))
                row.ReceiptKamokuInferenceData = NullReplace.NStr(item.FileID)

                ' 支払方法(通帳は入出金)と自科目の貸借
                Dim payment As String = NullReplace.NStr(item.Payment)
                ' For a passbook, DetailType "2" puts the own account on the debit side and sets
                ' the deposit payment. Any other type becomes a withdrawal with the own account on
                ' credit. Both receivable classes are debit, and every other class is credit.
                Dim isJiKari As Boolean
                Select Case item.DataClass
                    Case ZaiFwConst.SharedImport.DataClass.Passbook.Value
                        isJiKari = (detail.DetailType = "2")
                        payment = If(isJiKari, ZaiFwConst.SharedImport.Payment.PassBook_Deposit.Value, ZaiFwConst.SharedImport.Payment.PassBook_Withdrawals.Value)
                    Case ZaiFwConst.SharedImport.DataClass.Receivable.Value, ZaiFwConst.SharedImport.DataClass.ReceivableDeposit.Value
                        isJiKari = True
                    Case Else
                        isJiKari = False
                End Select
                ' An empty payment becomes one space. Only rules with a blank payment then match
                ' in GetMappingRow.
                If payment = String.Empty Then payment = Space(1)
                row.Paymant = payment
                row.JiKarikashiKbn = isJiKari
                row.IsPointPay = False

                ' This runs before mapping, so SetAiteMapTekiyo can later add to what it sets.
                SetTekiyoCategoryName(item.DataClass, NullReplace.NStr(detail.DetailType), NullReplace.NStr(detail.Contents), tradeName, memo, id, row)

                ' 自科目・相手科目のマッピング
                Dim jiMap As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = GetMappingRow("0", item.DataClass, payment, Nothing, tradeName, NullReplace.NStr(detail.Contents), row.Kingaku)
                Dim aiteMap As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Nothing
                ' A counter rule is looked up only when an own rule exists. It is restricted to
                ' that rule's Renban.
                If jiMap IsNot Nothing Then
                    row.MappingJiRenban = jiMap.Renban
                    SetMappingKamoku(isJiKari, jiMap, row)
                    aiteMap = GetMappingRow("1", item.DataClass, payment, jiMap.Renban, tradeName, NullReplace.NStr(detail.Contents), row.Kingaku)
                    If aiteMap IsNot Nothing Then
                        row.MappingAiteRenban = aiteMap.AiteRenban
                        SetMappingKamoku(Not isJiKari, aiteMap, row)
                    End If
                End If

                ' 消費税区分(科目の既定、マッピングの指定、明細の税率)
                scratch.DenpyoDate = If(row.DenpyoDate = Date.MinValue, yokkiToDate, row.DenpyoDate)
                ' The scratch row mirrors the accounts just mapped, and its date falls back to
                ' yokkiToDate when the row has none.
                scratch.KariKamokuNaibuID = row.KariKamokuNaibuID
                scratch.KariHojoNaibuID = row.KariHojoNaibuID
                scratch.KariBumonNaibuID = row.KariBumonNaibuID
                scratch.KashiKamokuNaibuID = row.KashiKamokuNaibuID
                scratch.KashiHojoNaibuID = row.KashiHojoNaibuID
                scratch.KashiBumonNaibuID = row.KashiBumonNaibuID
                scratch.Kingaku = row.Kingaku
                Dim seikyuList = seikyuLogicGW.GetSeikyuKbn(UserContext, scratch.DenpyoDate, True, True)
                ' Tax classes are set only for sides that have an account. A row with no mapped
                ' account keeps its initial values.
                If row.KariKamokuNaibuID > 0 OrElse row.KashiKamokuNaibuID > 0 Then
                    Dim defaults As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(scratchDs)
                    Dim taxRate As String = NullReplace.NStr(detail.TaxRate).Trim
                    If row.KariKamokuNaibuID > 0 Then
                        row.KariInputKbn = defaults.KariInputKbn
                        ' The detail's tax rate replaces the default unless it is empty or the
                        ' default is "0". For example, a default of "2" and a detail of "1" give
                        ' "1".
                        row.KariZeiritsuKbn = If(taxRate = String.Empty OrElse defaults.KariZeiritsuKbn = "0", defaults.KariZeiritsuKbn, taxRate)
                        row.KariKazeiKbn = defaults.KariKazeiKbn
                        row.KariSeikyuKbn = defaults.KariSeikyuKbn
                        ' The rule passed is the one whose account sits on the debit side: the own
                        ' rule when the own account is debit, otherwise the counter rule.
                        ZaiFtUiUtil.SetMappinfShohizeiData(UserContext, True, If(isJiKari, jiMap, aiteMap), row, uclShiwakeInput.InvoiceKeikasochiFrom, uclShiwakeInput.InvoiceKeikasochiTo, KazeiKbn, seikyuList, uclShiwakeInput.SeikyuDataMaster)
                    End If
                    If row.KashiKamokuNaibuID > 0 Then
                        row.KashiInputKbn = defaults.KashiInputKbn
                        row.KashiZeiritsuKbn = If(taxRate = String.Empty OrElse defaults.KashiZeiritsuKbn = "0", defaults.KashiZeiritsuKbn, taxRate)
                        row.KashiKazeiKbn = defaults.KashiKazeiKbn
                        row.KashiSeikyuKbn = defaults.KashiSeikyuKbn
                        ZaiFtUiUtil.SetMappinfShohizeiData(UserContext, False, If(isJiKari, aiteMap, jiMap), row, uclShiwakeInput.InvoiceKeikasochiFrom, uclShiwakeInput.InvoiceKeikasochiTo, KazeiKbn, seikyuList, uclShiwakeInput.SeikyuDataMaster)
                    End If
                End If
                If aiteMap IsNot Nothing Then SetAiteMapTekiyo(row, aiteMap)
                ' Length is limited only after both description steps have run.
                row.Tekiyo = TekiyoLength(NullReplace.NStr(row.Tekiyo))
                ' SetTokureiName returns the row, and the loop keeps using that returned object.
                row = ZaiFtUiUtil.SetTokureiName(UserContext, row, KanjoKamokuData, HojoKamoku, seikyuList)
                row.IsZeigakuDenpyoOmit = BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn

                row.ImportFlg = True
                row.ImportFlgDisableKbn = False
                ' The row is added only when complete, and the merge below works on these stored
                ' rows.
                shiwakeData.C_ZaiShiwakeListInputControlUse.AddC_ZaiShiwakeListInputControlUseRow(row)
            Next
        Next

        ' The merge runs only for smart billing and only after every row is in the table.
        If ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri Then
            ModifySmartSeikyuKanriData(importData)
        End If

        Try
            ' Redraw stays off while the data is bound and filled. Finally restores it even if
            ' SetAllValue throws.
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False
            uclShiwakeInput.ShiwakeData = shiwakeData
            uclShiwakeInput.SetAllValue()
        Finally
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 自科目(kamokuType "0")または自科目 jiRenban の相手科目("1")のマッピング: 条件に合う優先順で最初のもの、無ければ既定行
    ''' </summary>
    Private Function GetMappingRow(ByVal kamokuType As String, ByVal dataClass As String, ByVal payment As String, ByVal jiRenban As Integer?,
                                   ByVal tradeName As String, ByVal contents As String, ByVal kingaku As Decimal) As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
        ' Candidates match the service type, kamoku type and data class. Their payment is either
        ' equal or blank, and for counter rules the Renban must equal the own rule's. They are
        ' sorted by PreferenceOrder.
        Dim rules = (From m In sharedImportData.SharedImportMappingData.M_ZaiSharedImportMapping
                     Where m.ServiceType = ServiceType.Value AndAlso m.KamokuType = kamokuType AndAlso m.DataClass = dataClass AndAlso
                           (m.Payment = payment OrElse m.Payment.Trim = String.Empty) AndAlso
                           (Not jiRenban.HasValue OrElse m.Renban = jiRenban.Value)
                     Order By m.PreferenceOrder).ToList()
        ' The default is Renban 0 for own rules and AiteRenban 0 for counter rules.
        Dim isDefault As Func(Of ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow, Boolean) =
            Function(m) If(jiRenban.HasValue, m.AiteRenban = 0, m.Renban = 0)
        ' Default rows are skipped here, so a default never wins by its conditions. The first
        ' other rule meeting the name, contents and amount tests is used.
        Dim hit = rules.FirstOrDefault(Function(m) Not isDefault(m) AndAlso
                                           IsMappingHit(tradeName, m.TradeName, m.TradeNameConditions) AndAlso
                                           IsMappingHit(contents, m.Contents, m.ContentsConditions) AndAlso
                                           JudgeKingakuConditions(kingaku, m.KingakuConditions, True))
        ' With no hit, the first default is returned. If there is no default either, the result is
        ' Nothing and the row gets no account from mapping.
        Return If(hit, rules.FirstOrDefault(isDefault))
    End Function

    ''' <summary>マッピングの条件("1" 含む, "2" 前方一致, "3" 後方一致, "4" 完全一致, それ以外は条件なし)</summary>
    Private Shared Function IsMappingHit(ByVal target As String, ByVal text As String, ByVal conditions As String) As Boolean
        ' Nothing values are normalised first, so a missing trade name is compared as an empty
        ' string. For example, target "ABC Store" and text "Store" pass under "1" and "3" but not
        ' "2".
        target = NullReplace.NStr(target)
        text = NullReplace.NStr(text)
        Select Case NullReplace.NStr(conditions)
            Case "1"
                Return target.Contains(text)
            Case "2"
                Return target.StartsWith(text, StringComparison.Ordinal)
            Case "3"
                Return target.EndsWith(text, StringComparison.Ordinal)
            Case "4"
                Return target = text
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>マッピングの科目・補助・部門を借方(isKari)または貸方に設定(使用しない科目は設定しない)</summary>
    Private Sub SetMappingKamoku(ByVal isKari As Boolean, ByVal map As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow,
                                 ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' Without a rule account, the row keeps whatever it already had on that side.
        If map.IsKamokuNaibuIDNull OrElse map.KamokuNaibuID = 0 Then Return
        Dim kamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKanjoKamokuRow(map.KamokuNaibuID)
        ' An unknown or unused account is skipped entirely, including its sub-account and
        ' department.
        If kamoku Is Nothing OrElse kamoku.ShiyoKbn = "0" Then Return
        SetKamokuData(isKari, kamoku, row)
        ' A sub-account is applied only when the account uses sub-accounts.
        If kamoku.HojoShiyoKbn AndAlso Not map.IsHojoNaibuIDNull Then
            SetHojoData(isKari, GetHojoKamokuRow(map.KamokuNaibuID, map.HojoNaibuID), row)
        End If
        ' BumonNaibuID is applied when both the company and the account enable departments, or
        ' both enable projects.
        If Not map.IsBumonNaibuIDNull AndAlso
           ((BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso kamoku.BumonShiyoKbn) OrElse (BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso kamoku.ProjectShiyoKbn)) Then
            SetBumonData(isKari, GetBumonRow(map.BumonNaibuID), row)
        End If
    End Sub

End Class
