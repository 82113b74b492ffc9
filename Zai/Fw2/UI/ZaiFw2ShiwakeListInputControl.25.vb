' Sends corrections for one analysed image back to the Fintech service, based on the journal lines
' the user entered for it. Feedback looks up the stored analysis result for uniqKey, deep-copies
' it and clears the copy's receipt and invoice totals and amounts. Each journal line, in key
' order, is then matched to a detail of the copy according to ImageType, and that detail is
' rewritten with the line's date, amount and account code. Passbook and credit details that no
' line matched are dropped, and the untouched original and the corrected copy go to
' fintechUILogic.FeedBack. The return value counts results that needed no correction.
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.WorkBook
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.ComponentModel
Imports System.Globalization
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Trm.Fw.Data
Imports Jalnorex.Ixvorio.Trm.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase


    ''' <summary>
    ''' feedBackShiwake maps a detail number to its journal line, and those keys are later compared
    ''' with DetailNumber on passbook and credit details. uniqKey selects the entry in
    ''' AnalysisFeedBackData, and imageKey is passed through unchanged to the Fintech call.
    ''' </summary>
    Private Function Feedback(feedBackShiwake As Dictionary(Of Integer, Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow), uniqKey As String, imageKey As String) As Integer
        ' Counts matched passbook, credit and accounting-book lines that needed no correction,
        ' plus at most one for an invoice or receipt whose rebuilt total agrees with the original.
        ' An unknown uniqKey leaves it at 0.
        Dim ret As Integer = 0
        Try
            If AnalysisFeedBackData.ContainsKey(uniqKey) = True Then
                Dim targetData As Zai.Fw.Data.ZaiFwFintechAnalysisResultModel = AnalysisFeedBackData(uniqKey)
                ' All changes go to this copy, so targetData keeps the values as analysed, and the
                ' service receives both the before and after versions.
                Dim analysisResult As Zai.Fw.Data.ZaiFwFintechAnalysisResultModel = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil.DeepCopy(targetData)

                ' The total is zeroed and the amount list emptied because both are rebuilt from
                ' the journal lines in the loop below; creating them when missing lets that loop
                ' add to them without null checks.
                If analysisResult.Receipt IsNot Nothing Then
                    If analysisResult.Receipt.TotalAmount Is Nothing Then
                        analysisResult.Receipt.TotalAmount = New ZaiFwFintechAnalysisDecimalItem()
                    Else
                        analysisResult.Receipt.TotalAmount.Value = 0
                    End If

                    If analysisResult.Receipt.Amounts Is Nothing Then
                        analysisResult.Receipt.Amounts = New List(Of ZaiFwFintechAnalysisInvoiceAmount)
                    Else
                        analysisResult.Receipt.Amounts.Clear()
                    End If
                End If

                ' Same reset for the invoice side, so whichever of Receipt or Invoice the image
                ' type selects starts from zero.
                If analysisResult.Invoice IsNot Nothing Then
                    If analysisResult.Invoice.TotalAmount Is Nothing Then
                        analysisResult.Invoice.TotalAmount = New ZaiFwFintechAnalysisDecimalItem()
                    Else
                        analysisResult.Invoice.TotalAmount.Value = 0
                    End If

                    If analysisResult.Invoice.Amounts Is Nothing Then
                        analysisResult.Invoice.Amounts = New List(Of ZaiFwFintechAnalysisInvoiceAmount)
                    Else
                        analysisResult.Invoice.Amounts.Clear()
                    End If
                End If

                Dim feedBackInvoice As ZaiFwFintechAnalysisInvoice = Nothing
                Dim orgMeisaiInvoice As ZaiFwFintechAnalysisInvoice = Nothing
                Dim kamokuTaikeiID As Integer = BasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID
                ' Keys of journal lines that found a matching detail; after the loop, passbook and
                ' credit details whose DetailNumber is not in this list are removed.
                Dim feedBackDetailNumber As New List(Of Integer)
                'フィードバックがあったらtrue
                Dim feedBackFlg As Boolean = False
                ' yosoKbn and shiwakeDenpyoDate come from one chosen journal line and are used
                ' only for the invoice and receipt date and account check. If no line qualifies
                ' they stay empty and at the default Date, which formats as "00010101".
                Dim yosoKbn As String = String.Empty
                Dim shiwakeDenpyoDate As Date

                If analysisResult.ImageType = "1" OrElse analysisResult.ImageType = "2" Then '請求書or領収書の場合
                    ' Lines are tried from the largest amount down, ties broken by lowest key; for
                    ' amounts {1: 500, 2: 3000, 3: 3000} the order is 2, 3, 1. The first line
                    ' whose debit account is a P/L account ("P") and not in
                    ' m_RangeShuekiKamokuNaibuID supplies the element class and date.
                    For Each denpyoKbnSort In feedBackShiwake.OrderByDescending(Function(x) x.Value.Kingaku).ThenBy(Function(x) x.Key)
                        Dim kariKamoku = KamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, denpyoKbnSort.Value.KariKamokuNaibuID)
                        If kariKamoku IsNot Nothing AndAlso kariKamoku.BSPLKbn = "P" AndAlso Not m_RangeShuekiKamokuNaibuID.Contains(kariKamoku.KamokuNaibuID) Then
                            yosoKbn = kariKamoku.YosoKbn
                            shiwakeDenpyoDate = denpyoKbnSort.Value.DenpyoDate
                            Exit For
                        End If
                    Next
                End If

                ' Key order makes the matching repeatable: when two lines share amount and date,
                ' the lower key takes the first free detail.
                For Each kvKeyValue As KeyValuePair(Of Integer, Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow) In feedBackShiwake.OrderBy(Function(x) x.Key)
                    ' Starts from the line's own error flag; each check below only ever sets it to
                    ' True, and a line left False is counted as a correct analysis.
                    Dim isAnalyzeError As Boolean = kvKeyValue.Value.IsAnalyzeError
                    'imageTypeに合わせてフィードバックした仕訳明細を探す
                    If analysisResult.ImageType Is Nothing OrElse analysisResult.ImageType = "0" Then
                    ElseIf analysisResult.ImageType = "4" Then '通帳の場合
                        ' The matches are listed once. Only the first match is corrected, and it
                        ' is marked so that a later journal line cannot match it again.
                        Dim targetMeisai = analysisResult.PassBook.Details.Where(Function(x) Not x.IsFeedback AndAlso
                                                                                        Not x.IsDeleted AndAlso
                                                                                        x.BalanceOffset = 0 AndAlso
                                                                                        CommonFunction.ConvertJPYtoInt(x.DepositWithdrawal) = kvKeyValue.Value.Kingaku AndAlso
                                                                                        Zai.Fw.UI.ZaiFwUIUtil.StandardJapanDateTimeParse(x.DetailDate) = kvKeyValue.Value.DenpyoDate).ToList()
                        ' With no match the line is skipped entirely: it is not recorded, not
                        ' counted, and the detail it might have corrected is later pruned.
                        If targetMeisai.Count <> 0 Then
                            ' Recording the key keeps the detail whose DetailNumber equals this
                            ' key when unmatched details are pruned later.
                            feedBackDetailNumber.Add(kvKeyValue.Key) 'Detail Numberを保持
                            ' Marking the detail removes it from the candidates for every later
                            ' journal line in this loop.
                            targetMeisai(0).IsFeedback = True
                            ' Only types "2" and "3" are corrected and counted; any other type is
                            ' still marked and its key kept, but ret is not incremented.
                            Select Case targetMeisai(0).DetailType
                                Case "2", "3" '出金項目 or 振込の場合
                                    'フィードバックする仕訳明細情報をマッピングする
                                    Dim targetMeisaiDate = kvKeyValue.Value.DenpyoDate.ToString("yyyyMMdd")
                                    If Not targetMeisai(0).DetailDate.Equals(targetMeisaiDate) Then
                                        targetMeisai(0).DetailDate = targetMeisaiDate
                                        '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                        If isAnalyzeError = False Then
                                            isAnalyzeError = True
                                        End If
                                    End If
                                    ' The detail amount is replaced by the journal amount whenever
                                    ' Equals reports them different, and that marks the line as
                                    ' corrected.
                                    If Not targetMeisai(0).Amount.Equals(kvKeyValue.Value.Kingaku) Then
                                        targetMeisai(0).Amount = kvKeyValue.Value.Kingaku
                                        '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                        If isAnalyzeError = False Then
                                            isAnalyzeError = True
                                        End If
                                    End If

                                    Dim kamokuNaibuId As Integer = 0
                                    Dim kamokuCode As String = String.Empty

                                    ' Type "2" takes the credit-side account and type "3" the
                                    ' debit-side account; any other value leaves the ID at 0, so
                                    ' no account check is done and KamokuCode is blanked below.
                                    If targetMeisai(0).DetailType = "2" Then
                                        kamokuNaibuId = kvKeyValue.Value.KashiKamokuNaibuID
                                    ElseIf targetMeisai(0).DetailType = "3" Then
                                        kamokuNaibuId = kvKeyValue.Value.KariKamokuNaibuID
                                    End If

                                    If kamokuNaibuId <> 0 Then
                                        '科目TBから内部ID科目内部ID取得
                                        Dim keshIkamoku = KamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, kamokuNaibuId)
                                        If keshIkamoku IsNot Nothing Then
                                            Dim reverseConvertData = FintechYosoReverseConvertReceiptData.M_ZaiFintechYosoReverseConvertReceipt.FindByJimushoIDYosoKbn(UserContext.JimushoID, keshIkamoku.YosoKbn)
                                            If Not reverseConvertData Is Nothing Then
                                                kamokuCode = reverseConvertData.ReceiptYoso
                                            End If
                                        End If

                                        ' A differing code counts as a correction only when the
                                        ' line has no MappingYoso; an empty code always counts as
                                        ' a correction.
                                        If kamokuCode <> String.Empty Then
                                            '科目がマッピング済みでなければ
                                            If kvKeyValue.Value.MappingYoso.Equals(String.Empty) Then
                                                '科目コードが異なったら訂正
                                                If Not targetMeisai(0).KamokuCode.Equals(kamokuCode) Then
                                                    '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                                    If isAnalyzeError = False Then
                                                        isAnalyzeError = True
                                                    End If
                                                End If
                                            End If
                                        Else
                                            '科目が空欄であればフィードバック
                                            '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                            If isAnalyzeError = False Then
                                                isAnalyzeError = True
                                            End If
                                        End If
                                    End If

                                    ' The code is written even when empty, so a detail whose
                                    ' account could not be resolved is sent with a blank code.
                                    targetMeisai(0).KamokuCode = kamokuCode
                                    ' Counted only when no date, amount or account difference was
                                    ' found and the line did not arrive already flagged.
                                    If Not isAnalyzeError Then '解析エラーがない場合
                                        ret += 1
                                    End If

                                Case Else

                            End Select
                        End If
                    ElseIf analysisResult.ImageType = "3" Then 'カードの場合
                        ' Credit details are matched in the same way as passbook details, using
                        ' UsageAmount and ItemDate. Only the first match is used and marked.
                        Dim targetMeisai = analysisResult.Credit.Details.Where(Function(x) Not x.IsFeedback _
                                                                                        AndAlso Not x.IsDeleted _
                                                                                        AndAlso x.BalanceOffset = 0 _
                                                                                        AndAlso CommonFunction.ConvertJPYtoInt(x.UsageAmount) = kvKeyValue.Value.Kingaku _
                                                                                        AndAlso Zai.Fw.UI.ZaiFwUIUtil.StandardJapanDateTimeParse(x.ItemDate) = kvKeyValue.Value.DenpyoDate).ToList()
                        ' Unlike the passbook branch, every credit match is corrected and can be
                        ' counted, whatever its DetailType.
                        If targetMeisai.Count <> 0 Then
                            feedBackDetailNumber.Add(kvKeyValue.Key) 'Detail Numberを保持
                            targetMeisai(0).IsFeedback = True
                            'フィードバックする仕訳明細情報をマッピングする
                            Dim targetMeisaiDate = kvKeyValue.Value.DenpyoDate.ToString("yyyyMMdd")
                            If Not targetMeisai(0).ItemDate.Equals(targetMeisaiDate) Then
                                targetMeisai(0).ItemDate = targetMeisaiDate
                                '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                If isAnalyzeError = False Then
                                    isAnalyzeError = True
                                End If
                            End If
                            ' Price takes the journal amount, and its sign afterwards decides
                            ' which side's account is used.
                            If Not targetMeisai(0).Price.Equals(kvKeyValue.Value.Kingaku) Then
                                targetMeisai(0).Price = kvKeyValue.Value.Kingaku
                                '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                If isAnalyzeError = False Then
                                    isAnalyzeError = True
                                End If
                            End If

                            Dim kamokuNaibuId As Integer = 0
                            Dim kamokuCode As String = String.Empty

                            ' A negative price selects the credit account and any other value the
                            ' debit account; for a Price of -1200 KashiKamokuNaibuID is used, for
                            ' 1200 KariKamokuNaibuID.
                            If targetMeisai(0).Price < 0 Then
                                kamokuNaibuId = kvKeyValue.Value.KashiKamokuNaibuID
                            ElseIf targetMeisai(0).Price >= 0 Then
                                kamokuNaibuId = kvKeyValue.Value.KariKamokuNaibuID
                            End If

                            If kamokuNaibuId <> 0 Then
                                '科目TBから内部ID科目内部ID取得
                                Dim keshIkamoku = KamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, kamokuNaibuId)
                                If Not keshIkamoku Is Nothing Then
                                    ' Same two-step lookup as for the passbook: account, then
                                    ' YosoKbn, then ReceiptYoso.
                                    Dim reverseConvertData = FintechYosoReverseConvertReceiptData.M_ZaiFintechYosoReverseConvertReceipt.FindByJimushoIDYosoKbn(UserContext.JimushoID, keshIkamoku.YosoKbn)
                                    If Not reverseConvertData Is Nothing Then
                                        kamokuCode = reverseConvertData.ReceiptYoso
                                    End If
                                End If

                                ' Same rule as the passbook: a different code counts only when the
                                ' line has no MappingYoso, and an empty code always counts.
                                If kamokuCode <> String.Empty Then
                                    '科目がマッピング済みでなければ
                                    If kvKeyValue.Value.MappingYoso.Equals(String.Empty) Then
                                        '科目コードが異なったら訂正
                                        If Not targetMeisai(0).KamokuCode.Equals(kamokuCode) Then
                                            '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                            If isAnalyzeError = False Then
                                                isAnalyzeError = True
                                            End If
                                        End If
                                    End If
                                Else
                                    '科目が空欄であればフィードバック
                                    '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                    If isAnalyzeError = False Then
                                        isAnalyzeError = True
                                    End If
                                End If
                            End If

                            ' Written unconditionally, possibly as an empty string.
                            targetMeisai(0).KamokuCode = kamokuCode
                            If Not isAnalyzeError Then '解析エラーがない場合
                                ret += 1
                            End If
                        End If
                    ElseIf analysisResult.ImageType = "5" Then 'CM会計の場合
                        ' Accounting-book pages are searched in order, and the first unused
                        ' matching detail on any page wins. DetailDate must be exactly yyyyMMdd:
                        ' ParseExact throws otherwise, and the outer Catch then ends the whole
                        ' feedback without sending anything.
                        Dim targetMeisai As ZaiFwFintechAnalysisAccountingBookDetail = Nothing
                        For Each targetPage As ZaiFwFintechAnalysisAccountingBookPage In analysisResult.AccountingBook.AccountingPages
                            targetMeisai = targetPage.Details.FirstOrDefault(Function(x) Not x.IsFeedback AndAlso
                                                                                 Not x.IsDeleted AndAlso
                                                                                 x.BalanceOffset = 0 AndAlso
                                                                                 x.Amount = kvKeyValue.Value.Kingaku AndAlso
                                                                                 Date.ParseExact(x.DetailDate, "yyyyMMdd", CultureInfo.CurrentCulture) = kvKeyValue.Value.DenpyoDate)
                            If targetMeisai IsNot Nothing Then
                                Exit For
                            End If
                        Next
                        ' Accounting-book details are not pruned after the loop; only PassBook and
                        ' Credit lists are.
                        If targetMeisai IsNot Nothing Then
                            feedBackDetailNumber.Add(kvKeyValue.Key) 'Detail Numberを保持
                            targetMeisai.IsFeedback = True
                            ' As for the passbook, only types "2" and "3" are corrected and
                            ' counted.
                            Select Case targetMeisai.DetailType
                                Case "2", "3" '出金項目 or 振込の場合
                                    'フィードバックする仕訳明細情報をマッピングする
                                    Dim targetMeisaiDate = kvKeyValue.Value.DenpyoDate.ToString("yyyyMMdd")
                                    If Not targetMeisai.DetailDate.Equals(targetMeisaiDate) Then
                                        targetMeisai.DetailDate = targetMeisaiDate
                                        '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                        If isAnalyzeError = False Then
                                            isAnalyzeError = True
                                        End If
                                    End If
                                    If Not targetMeisai.Amount.Equals(kvKeyValue.Value.Kingaku) Then
                                        targetMeisai.Amount = kvKeyValue.Value.Kingaku
                                        '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                        If isAnalyzeError = False Then
                                            isAnalyzeError = True
                                        End If
                                    End If

                                    Dim kamokuNaibuId As Integer = 0
                                    Dim kamokuCode As String = String.Empty

                                    ' Same side selection as the passbook: "2" uses the credit
                                    ' account and "3" uses the debit account.
                                    If targetMeisai.DetailType = "2" Then
                                        kamokuNaibuId = kvKeyValue.Value.KashiKamokuNaibuID
                                    ElseIf targetMeisai.DetailType = "3" Then
                                        kamokuNaibuId = kvKeyValue.Value.KariKamokuNaibuID
                                    End If

                                    If kamokuNaibuId <> 0 Then
                                        '科目TBから内部ID科目内部ID取得
                                        Dim keshIkamoku = KamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, kamokuNaibuId)
                                        If keshIkamoku IsNot Nothing Then
                                            Dim reverseConvertData = FintechYosoReverseConvertReceiptData.M_ZaiFintechYosoReverseConvertReceipt.FindByJimushoIDYosoKbn(UserContext.JimushoID, keshIkamoku.YosoKbn)
                                            If Not reverseConvertData Is Nothing Then
                                                kamokuCode = reverseConvertData.ReceiptYoso
                                            End If
                                        End If

                                        If kamokuCode <> String.Empty Then
                                            '科目がマッピング済みでなければ
                                            If kvKeyValue.Value.MappingYoso.Equals(String.Empty) Then
                                                '科目コードが異なったら訂正
                                                If Not targetMeisai.KamokuCode.Equals(kamokuCode) Then
                                                    '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                                    If isAnalyzeError = False Then
                                                        isAnalyzeError = True
                                                    End If
                                                End If
                                            End If
                                        Else
                                            '科目が空欄であればフィードバック
                                            '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                            If isAnalyzeError = False Then
                                                isAnalyzeError = True
                                            End If
                                        End If
                                    End If

                                    ' Written unconditionally, possibly empty.
                                    targetMeisai.KamokuCode = kamokuCode
                                    If Not isAnalyzeError Then '解析エラーがない場合
                                        ret += 1
                                    End If

                                Case Else

                            End Select
                        End If
                    ElseIf analysisResult.ImageType = "1" OrElse analysisResult.ImageType = "2" Then '請求書or領収書の場合
                        '請求書の場合
                        If analysisResult.ImageType = "2" Then
                            ' Type "2" works on the Invoice and type "1" on the Receipt.
                            ' orgMeisaiInvoice is read from the unmodified original for the total
                            ' comparison after the loop.
                            feedBackInvoice = analysisResult.Invoice
                            orgMeisaiInvoice = targetData.Invoice
                        Else '領収書の場合
                            feedBackInvoice = analysisResult.Receipt
                            orgMeisaiInvoice = targetData.Receipt
                        End If
                        ' Each line appends one amount below, so this block runs only for the
                        ' first line in key order. It checks date and account once per document,
                        ' using the date and element class from the line chosen before the loop
                        ' rather than from the current line.
                        If feedBackInvoice.Amounts.Count = 0 Then '複数明細の場合は合計金額で検証するため仕訳情報は後続の処理でセットする (#10814)
                            Dim denpyoDate As String = shiwakeDenpyoDate.ToString("yyyyMMdd") '伝票日付
                            ' A missing ReceiptDate item counts as a correction but cannot be
                            ' written, since only an existing item's Value is set.
                            If feedBackInvoice.ReceiptDate Is Nothing OrElse feedBackInvoice.ReceiptDate.Value Is Nothing OrElse Not feedBackInvoice.ReceiptDate.Value.Equals(denpyoDate) Then
                                If feedBackInvoice.ReceiptDate IsNot Nothing Then
                                    feedBackInvoice.ReceiptDate.Value = denpyoDate
                                End If
                                '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                If isAnalyzeError = False Then
                                    isAnalyzeError = True
                                End If
                            End If

                            Dim kamokuCode As String = String.Empty
                            ' yosoKbn is empty when no P/L debit line was found; kamokuCode then
                            ' stays empty and the document is treated as corrected.
                            If Not yosoKbn.Equals(String.Empty) Then
                                Dim targetKamoku = FintechYosoReverseConvertReceiptData.M_ZaiFintechYosoReverseConvertReceipt.FindByJimushoIDYosoKbn(UserContext.JimushoID, yosoKbn)
                                If Not targetKamoku Is Nothing Then
                                    kamokuCode = targetKamoku.ReceiptYoso
                                End If
                            End If

                            If kamokuCode <> String.Empty Then
                                '科目がマッピング済みでなければ
                                If kvKeyValue.Value.MappingYoso.Equals(String.Empty) Then
                                    '科目コードが異なったら訂正
                                    If Not feedBackInvoice.KamokuCode.Equals(kamokuCode) Then
                                        '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                        If isAnalyzeError = False Then
                                            isAnalyzeError = True
                                        End If
                                    End If
                                End If
                            Else
                                '科目が空欄であればフィードバック
                                '解析結果に明細が無い場合は解析結果(仕訳情報)と異なった時点で訂正とする
                                If isAnalyzeError = False Then
                                    isAnalyzeError = True
                                End If
                            End If
                            ' Overwritten with the resolved code, which may be empty.
                            feedBackInvoice.KamokuCode = kamokuCode
                        End If

                        ' 合計額 → 金額
                        Dim targetAmount As Decimal = kvKeyValue.Value.Kingaku
                        '収益科目は合計額にフィードバックしない（内容の金額にフィードバックする）
                        Dim debitKamoku = KamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, kvKeyValue.Value.KariKamokuNaibuID)
                        ' Only lines whose debit account is a P/L account outside
                        ' m_RangeShuekiKamokuNaibuID add to the total. With lines of 8000 on an
                        ' expense account and 800 on an account in that range, TotalAmount becomes
                        ' 8000 while Amounts holds both.
                        If debitKamoku IsNot Nothing AndAlso debitKamoku.BSPLKbn = "P" AndAlso Not m_RangeShuekiKamokuNaibuID.Contains(debitKamoku.KamokuNaibuID) Then
                            feedBackInvoice.TotalAmount.Value += targetAmount
                        End If

                        ' Invoice and receipt lines are never counted one by one; a correction on
                        ' any of them only sets this flag, which blocks the single count after the
                        ' loop.
                        If feedBackFlg = False Then
                            If isAnalyzeError Then
                                feedBackFlg = True
                            End If
                        End If

                        ' Every line, counted in the total or not, adds an amount carrying the
                        ' debit tax rate class.
                        feedBackInvoice.Amounts.Add(New ZaiFwFintechAnalysisInvoiceAmount() With
                                                    {
                                                        .Amount = targetAmount,
                                                        .TaxRate = kvKeyValue.Value.KariZeiritsuKbn
                                                    })
                    End If

                Next

                ' Set only for image types "1" and "2" with at least one journal line, so other
                ' types skip the total comparison.
                If feedBackInvoice IsNot Nothing Then

                    Dim orgTotalAmount As Decimal = 0
                    Dim targetDate As Date
                    ' An unreadable or missing receipt date leaves the default Date, which is what
                    ' IsConsumptionTaxInclusivePricing then receives.
                    If feedBackInvoice.ReceiptDate Is Nothing OrElse feedBackInvoice.ReceiptDate.Value Is Nothing OrElse Date.TryParseExact(feedBackInvoice.ReceiptDate.Value, "yyyyMMdd", Nothing, DateTimeStyles.None, targetDate) = False Then
                        targetDate = Nothing
                    End If
                    ' The original total is the analysed TotalAmount, unless the original has
                    ' amounts and tax-inclusive pricing applies for the date. In that case it is
                    ' the sum of the original amounts.
                    If orgMeisaiInvoice.Amounts Is Nothing OrElse orgMeisaiInvoice.Amounts.Count = 0 OrElse Not Me.IsConsumptionTaxInclusivePricing(targetDate) Then
                        orgTotalAmount = If(orgMeisaiInvoice.TotalAmount Is Nothing, 0, orgMeisaiInvoice.TotalAmount.Value)
                    Else
                        orgTotalAmount = orgMeisaiInvoice.Amounts.Sum(Function(x) x.Amount)
                    End If
                    'フィードバックがなく、原紙と合計額が同じな場合（解析結果に存在しない）は正解例として扱う
                    If feedBackFlg = False AndAlso orgTotalAmount.Equals(feedBackInvoice.TotalAmount.Value) Then
                        ' Also requires that total to equal the original TotalAmount. For an
                        ' original of 1100 with amounts 1000 and 100, rebuilt as 1100, ret rises
                        ' by one; if the amounts summed to 1000 it would not.
                        If orgTotalAmount.Equals(If(orgMeisaiInvoice.TotalAmount Is Nothing, 0, orgMeisaiInvoice.TotalAmount.Value)) Then
                            ret += 1
                        End If
                    End If
                End If
                '-----------------------------------------------------------------------------------------
                'フィードバック後不要な(フィードバック対象ではない)仕訳明細を削除する
                '-----------------------------------------------------------------------------------------
                If analysisResult.PassBook IsNot Nothing Then
                    ' Iterating backwards lets Remove shift only positions already visited, so no
                    ' detail is skipped.
                    For i = analysisResult.PassBook.Details.Count - 1 To 0 Step -1
                        If feedBackDetailNumber.Contains(analysisResult.PassBook.Details(i).DetailNumber) = False Then '削除
                            analysisResult.PassBook.Details.Remove(analysisResult.PassBook.Details(i))
                        End If
                    Next
                End If
                ' Same pruning for card details, again matching DetailNumber against the journal
                ' keys.
                If analysisResult.Credit IsNot Nothing Then
                    For i = analysisResult.Credit.Details.Count - 1 To 0 Step -1
                        If feedBackDetailNumber.Contains(analysisResult.Credit.Details(i).DetailNumber) = False Then '削除
                            analysisResult.Credit.Details.Remove(analysisResult.Credit.Details(i))
                        End If
                    Next
                End If

                'Fintech連携の場合は、フィードバック処理実施
                If FintechInfoResult IsNot Nothing AndAlso kigyoId <> String.Empty Then
                    ' Feedback is sent only when Fintech link information exists and kigyoId is
                    ' set; otherwise the corrected copy is discarded and only the count is
                    ' returned.
                    Dim fintechResult As Zai.Fw.Data.ZaiFwFintechResultModel
                    fintechResult = fintechUILogic.FeedBack(FintechInfoResult.FintechGroupID,
                                                                    kigyoId,
                                                                    IndustryType,
                                                                    imageKey,
                                                                    targetData,
                                                                    analysisResult)
                    ' Any return code other than "00" is only logged; ret is returned as computed.
                    If fintechResult.ReturnCode <> "00" Then
                        ' Fintechへのフィードバックに失敗した場合、ログだけ出力する.
                        '(その後継続する必要がある場合は、別途対応)
                        Logger.Instance.WriteLine(LogLevel.[Error], String.Format("Fintechフィードバックエラーログ：{0} {1}", fintechResult.ReturnCode, fintechResult.ReturnMessage))
                    End If
                End If

            End If
        Catch ex As Exception
            ' On any exception the error is logged and ret keeps whatever was counted before the
            ' failure; nothing is sent if the failure came before the Fintech call.
            Logger.Instance.WriteLine(LogLevel.[Error], "Fintechフィードバックエラーログ：{0}", ExceptionMessage(ex, String.Empty))
        End Try

        ' The caller receives the number of results that needed no correction, 0 when uniqKey had
        ' no stored analysis.
        Return ret
    End Function

End Class
