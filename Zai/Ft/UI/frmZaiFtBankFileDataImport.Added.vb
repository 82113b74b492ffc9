' Builds the journal list of the bank-file import screen from a convert result, one row per
' statement detail, then hands that list to the input control. For each detail, FindUseAccount
' resolves the account's own side, a query with IsConditionHit picks the counter side's rule, and
' SetSide writes both sides. The description, the tax classes and a duplicate key are filled after
' that. One scratch voucher row is reused for every detail, so the tax-default call only ever sees
' the current row. originAccountKamokuData grows in step with the added rows, while shiwakeData is
' only appended to here.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

' Written for this build: the conversion the bank-file import (DataFileImportSatrt) calls and no file holds.
' Each statement line of the service's convert result becomes one journal row, in the file's order (F5 and F7
' read the line and the account of a row by its index): the line's account is the account chosen for it in
' the account dialog (useAccountList, found by the dialog's own key of bank, branch, type and number), the
' other side the counter account of the first mapping rule of that account and direction (M_ZaiFintech-
' MappingBankFile, by Renban) whose summary and store conditions the line meets; a deposit ("1") debits the
' account, a withdrawal credits it. Tax classes follow the accounts' defaults, then the rule's own
' (ZaiFtUiUtil.SetMappinfShohizeiData, as the receipt import applies its rules); the
' description is the line's summary, replaced or extended by the rule's. The sibling conversion of the Zaim
' bank data (frmZaiFtBankDataImport.GetZaimData) does the same for another source.
Partial Public Class frmZaiFtBankFileDataImport

    Private Sub CommonDataToShiwakeData(ByVal convertResult As ZaiFwFintechBankFileDataConvertResultModel)
        ' Cleared first so that entry i of this list belongs to the i-th detail of this call.
        originAccountKamokuData.Clear()

        ' A one-row private dataset that CallShohizeiKbnDefault reads. Only its owner IDs are
        ' fixed here. Each detail overwrites its date, accounts and amount before the call.
        Dim scratchDs As New ZaiShiwakeDenpyoData
        Dim scratch As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = scratchDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        scratch.JimushoID = UserContext.JimushoID
        scratch.NaibuID = UserContext.Komonsaki.NaibuID
        scratch.SerialNumber = 0
        scratchDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(scratch)

        Dim index As Integer = 0
        For Each detail As ZaiFwFintechBankFileDataConvertResultCommonDetail In convertResult.CommonData
            Dim row = shiwakeData.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow
            ' Every key comes from the running index, so detail 0 gets key "0" and sort number 0,
            ' detail 1 gets "1", and so on. Keys are unique only within one call.
            row.UniqueKey = index.ToString()
            row.UniqueKeyNumber = index
            row.UniqueKeySubNumber = 0
            row.UniqueKeyNumberForSort = index
            row.SerialNumber = index
            row.DeleteKbn = False
            row.KessanKbn = "0"
            row.NaibuTorihikiKbn = False
            row.InputSortNumber = 0
            row.DenpyoNumber = 0
            row.SetKakuninMarkNaibuIDNull()
            row.DenpyoDate = detail.TradeDate
            row.Kingaku = DecimalUtil.CutDecimal(detail.Amount)

            ' 口座(預金)の科目
            Dim account As ZaiFintechBankFileMappingAccountData.M_ZaiFintechBankFileMappingAccountRow = FindUseAccount(detail)
            Dim accountKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
            Dim accountHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Nothing
            ' A kamoku with ShiyoKbn "0" counts as not found. The hojo is looked up only when the
            ' kamoku uses sub-accounts, so a stored hojo under a kamoku without them is ignored.
            If account IsNot Nothing AndAlso Not account.IsKamokuNaibuIDNull Then
                accountKamoku = KanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, account.KamokuNaibuID)
                If accountKamoku IsNot Nothing AndAlso accountKamoku.ShiyoKbn = "0" Then accountKamoku = Nothing
                If accountKamoku IsNot Nothing AndAlso accountKamoku.HojoShiyoKbn AndAlso Not account.IsHojoNaibuIDNull Then
                    accountHojo = HojoKamoku.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, account.KamokuNaibuID, account.HojoNaibuID)
                End If
            End If
            ' A missing kamoku or hojo is stored as 0, and isHojoNull is True whenever no hojo was
            ' resolved.
            originAccountKamokuData.Add(New OrignAccountInfo With {
                .KamokuNaibuID = If(accountKamoku Is Nothing, 0, accountKamoku.KamokuNaibuID),
                .HojoNaibuID = If(accountHojo Is Nothing, 0, accountHojo.HojoNaibuID),
                .isHojoNull = accountHojo Is Nothing})

            ' 相手科目(口座・入出金ごとのマッピング)
            Dim rule As ZaiFintechMappingBankFileData.M_ZaiFintechMappingBankFileRow = Nothing
            ' The hojo is compared only when the account kamoku uses sub-accounts, and a missing
            ' hojo compares as 0. The lowest Renban wins. Example: rule 1 "contains 振込" and rule 2
            ' with no conditions; summary "振込 A" takes rule 1, and "ATM" takes rule 2.
            If accountKamoku IsNot Nothing Then
                rule = (From m In bankFileDataImportData.FintechMappingBankFileData.M_ZaiFintechMappingBankFile
                        Where m.AccountKamokuNaibuID = accountKamoku.KamokuNaibuID AndAlso
                              (Not accountKamoku.HojoShiyoKbn OrElse m.AccountHojoNaibuID = If(accountHojo Is Nothing, 0, accountHojo.HojoNaibuID)) AndAlso
                              m.InOutKbn = detail.InOutKbn AndAlso m.DataType = dataType AndAlso
                              IsConditionHit(detail.Summary, m.Summary, m.SummaryConditions) AndAlso
                              IsConditionHit(detail.BranchName, m.RiyoStoreName, m.RiyoStoreConditions)
                        Order By m.Renban).FirstOrDefault()
            End If
            Dim aiteKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
            Dim aiteHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Nothing
            Dim aiteBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing
            If rule IsNot Nothing AndAlso Not rule.IsKamokuNaibuIDNull Then
                aiteKamoku = KanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, rule.KamokuNaibuID)
                If aiteKamoku IsNot Nothing AndAlso aiteKamoku.ShiyoKbn = "0" Then aiteKamoku = Nothing
                If aiteKamoku IsNot Nothing AndAlso aiteKamoku.HojoShiyoKbn AndAlso Not rule.IsHojoNaibuIDNull Then
                    aiteHojo = HojoKamoku.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, rule.KamokuNaibuID, rule.HojoNaibuID)
                End If
                ' A department or project is set only when the basic info enables that kind of
                ' management and the counter kamoku uses it.
                If aiteKamoku IsNot Nothing AndAlso Not rule.IsBumonNaibuIDNull AndAlso
                   ((BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso aiteKamoku.BumonShiyoKbn) OrElse (BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso aiteKamoku.ProjectShiyoKbn)) Then
                    aiteBumon = KomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, rule.BumonNaibuID)
                End If
            End If

            ' 入金は口座が借方、出金は口座が貸方
            Dim isDeposit As Boolean = (detail.InOutKbn = "1")
            ' Any InOutKbn other than "1", blank included, is handled as a withdrawal. The account
            ' side never gets a department.
            SetSide(row, isDeposit, accountKamoku, accountHojo, Nothing)
            SetSide(row, Not isDeposit, aiteKamoku, aiteHojo, aiteBumon)

            ' 摘要
            Dim summary As String = NullReplace.NStr(detail.Summary)
            Dim tekiyo As String = summary
            If rule IsNot Nothing Then
                ' "1" replaces the summary, "2" puts the rule text first, and "3" puts it last.
                ' Any other value keeps the summary. Example: rule "家賃", summary "フリコミ" and "2"
                ' give "家賃 フリコミ".
                Select Case rule.TekiyoConditions
                    Case "1"
                        tekiyo = rule.Tekiyo
                    Case "2"
                        tekiyo = rule.Tekiyo & Space(1) & summary
                    Case "3"
                        tekiyo = summary & Space(1) & rule.Tekiyo
                End Select
            End If
            ' MidB caps the description at 72, counted the way MidB counts.
            row.Tekiyo = Strings.MidB(tekiyo, 1, 72)

            ' 消費税区分(科目の既定、次にマッピングの指定)
            row.KariInputKbn = "0" : row.KariZeiritsuKbn = "0" : row.KariKazeiKbn = 0 : row.KariSeikyuKbn = "2"
            row.KashiInputKbn = "0" : row.KashiZeiritsuKbn = "0" : row.KashiKazeiKbn = 0 : row.KashiSeikyuKbn = "2"
            scratch.DenpyoDate = row.DenpyoDate
            scratch.KariKamokuNaibuID = row.KariKamokuNaibuID
            scratch.KariHojoNaibuID = row.KariHojoNaibuID
            scratch.KariBumonNaibuID = row.KariBumonNaibuID
            scratch.KashiKamokuNaibuID = row.KashiKamokuNaibuID
            scratch.KashiHojoNaibuID = row.KashiHojoNaibuID
            scratch.KashiBumonNaibuID = row.KashiBumonNaibuID
            scratch.Kingaku = row.Kingaku
            ' The default service is called only when at least one side has an account, and each
            ' side takes the defaults only if it has an account of its own.
            If row.KariKamokuNaibuID > 0 OrElse row.KashiKamokuNaibuID > 0 Then
                Dim defaults As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(scratchDs)
                If row.KariKamokuNaibuID > 0 Then
                    row.KariInputKbn = defaults.KariInputKbn : row.KariZeiritsuKbn = defaults.KariZeiritsuKbn
                    row.KariKazeiKbn = defaults.KariKazeiKbn : row.KariSeikyuKbn = defaults.KariSeikyuKbn
                End If
                If row.KashiKamokuNaibuID > 0 Then
                    row.KashiInputKbn = defaults.KashiInputKbn : row.KashiZeiritsuKbn = defaults.KashiZeiritsuKbn
                    row.KashiKazeiKbn = defaults.KashiKazeiKbn : row.KashiSeikyuKbn = defaults.KashiSeikyuKbn
                End If
            End If
            Dim seikyuList = seikyuLogicGW.GetSeikyuKbn(UserContext, row.DenpyoDate, True, True)
            ' The rule's tax settings apply only when the counter kamoku was resolved. The flag is
            ' True when the counter account is on the debit side.
            If aiteKamoku IsNot Nothing Then
                ZaiFtUiUtil.SetMappinfShohizeiData(UserContext, Not isDeposit, rule, row, uclShiwakeInput.InvoiceKeikasochiFrom, uclShiwakeInput.InvoiceKeikasochiTo,
                                                   KazeiKbn, seikyuList, uclShiwakeInput.SeikyuDataMaster)
            End If
            ' The returned row replaces row, and that returned row is the one added to the list
            ' below.
            row = ZaiFtUiUtil.SetTokureiName(Me.UserContext, row, KanjoKamokuData, HojoKamoku, seikyuList)
            row.IsZeigakuDenpyoOmit = BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn

            ' 取込済の明細(同じ日付・金額・入出金・摘要)は重複確認とし、取込チェックを外す
            row.DuplicateCheckData = Microsoft.VisualBasic.Left(String.Format("{0:yyyyMMdd}{1:00000000000}{2}{3}", detail.TradeDate, detail.Amount, detail.InOutKbn, summary), 100)
            ' Only keys already stored are compared, so two identical lines in one file are both
            ' ticked. A hit gets StaticStatus 3 and is left out of the import until checked.
            If bankFileDataImportData.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.Any(Function(x) x.BankMeisaiKey = row.DuplicateCheckData) Then
                row.Status = "重複確認"
                row.StaticStatus = 3
                row.IsNeedDuplicateCheck = True
                row.ImportFlg = False
            Else
                row.Status = ""
                row.StaticStatus = 0
                row.IsNeedDuplicateCheck = False
                row.ImportFlg = True
            End If

            shiwakeData.C_ZaiShiwakeListInputControlUse.AddC_ZaiShiwakeListInputControlUseRow(row)
            index += 1
        Next

        Try
            ' Redraw stays off while the data is bound and SetAllValue runs, and Finally turns it
            ' back on even if SetAllValue throws.
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False
            uclShiwakeInput.ShiwakeData = shiwakeData
            uclShiwakeInput.SetAllValue()
        Finally
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
        End Try
    End Sub

    ''' <summary>明細の口座(口座ダイアログが口座ごとに作るキーで引く。口座の無いファイルは唯一の行)</summary>
    Private Function FindUseAccount(ByVal detail As ZaiFwFintechBankFileDataConvertResultCommonDetail) As ZaiFintechBankFileMappingAccountData.M_ZaiFintechBankFileMappingAccountRow
        Dim rows = useAccountList.M_ZaiFintechBankFileMappingAccount
        ' With a single row, that row is used without building a key. This covers the dialog's
        ' placeholder row for a file without accounts.
        If rows.Count = 1 Then Return rows(0)
        ' The key must match the AccountID the account dialog builds. With dataType "1" the
        ' branch-name slot is empty; otherwise a blank number is replaced by the account name. If
        ' no row has this key, the result is Nothing and the detail gets no accounts.
        Dim accountID As String = Strings.MidB(String.Format("{0}:{1}:{2}:{3}:{4}:{5}", detail.BankCode, detail.BranchCode, detail.BankName,
                                                             If(dataType = "1", String.Empty, detail.BranchName), detail.AccountType,
                                                             If(dataType <> "1" AndAlso detail.AccountNumber = String.Empty, detail.AccountName, detail.AccountNumber)), 1, 400)
        Return rows.FirstOrDefault(Function(r) r.AccountID = accountID)
    End Function

    ''' <summary>マッピングの条件("0" なし, "1" 含む, "2" 前方一致, "3" 後方一致, "4" 完全一致)</summary>
    Private Shared Function IsConditionHit(ByVal target As String, ByVal text As String, ByVal conditions As String) As Boolean
        ' Nothing counts as an empty string. An empty text therefore hits under "1", "2" and "3",
        ' and a blank or unknown condition always hits. Example: target "カード ABC" and text "ABC"
        ' hit under "3" but not under "2".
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

    ''' <summary>借方(isKari)または貸方に科目・補助・部門を設定(科目が無ければ空)</summary>
    Private Sub SetSide(ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, ByVal isKari As Boolean,
                        ByVal kamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, ByVal hojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow,
                        ByVal bumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
        Dim prefix As String = If(isKari, "Kari", "Kashi")
        ' Columns are addressed by the Kari or Kashi prefix plus a name, so one method fills
        ' either side. Without a kamoku the side gets 0, empty strings and False flags.
        row(prefix & "KamokuNaibuID") = If(kamoku Is Nothing, 0, kamoku.KamokuNaibuID)
        row(prefix & "KamokuCode") = If(kamoku Is Nothing, "", kamoku.KamokuCodeChar.Trim)
        row(prefix & "KamokuName") = If(kamoku Is Nothing, "", kamoku.HyojiName)
        row(prefix & "HojoShiyoKbn") = kamoku IsNot Nothing AndAlso kamoku.HojoShiyoKbn
        row(prefix & "SpaceHojoShiyoKbn") = kamoku IsNot Nothing AndAlso kamoku.SpaceHojoShiyoKbn
        row(prefix & "BumonShiyoKbn") = kamoku IsNot Nothing AndAlso kamoku.BumonShiyoKbn
        row(prefix & "ProjectShiyoKbn") = kamoku IsNot Nothing AndAlso kamoku.ProjectShiyoKbn
        row(prefix & "HojoNaibuID") = If(hojo Is Nothing, 0, hojo.HojoNaibuID)
        row(prefix & "HojoCode") = If(hojo Is Nothing, "", hojo.HojoCode)
        row(prefix & "HojoName") = If(hojo Is Nothing, "", hojo.HyojiName)
        ' CObj gives both branches the type Object, so a missing department is stored as DBNull
        ' and not as 0.
        row(prefix & "BumonNaibuID") = If(bumon Is Nothing, CObj(DBNull.Value), bumon.BumonNaibuID)
        row(prefix & "BumonCode") = If(bumon Is Nothing, "", bumon.BumonCode)
    End Sub

End Class
