' Fills one journal-entry row of the input grid from a single analysed detail of imported data,
' such as a receipt, passbook, accounting book, invoice or credit record. The method first settles
' the payment method, amount, trade name and own-account mapping, then decides whether the own
' account sits on the debit or credit side, resets both sides and applies the mapped account,
' sub-account and department. It then composes the description and lets SetAiteKamoku fill the
' counter side. After that it sets invoice, duplicate and import-flag state, and builds a
' temporary voucher row to obtain default consumption-tax settings. It reads form-level data such
' as analysisListData, receiptImportData, the master tables and uclShiwakeInput.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ft.Data


Partial Public Class frmZaiFtReceiptDataImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase


#Region "仕訳分析データ行の追加"

    Private Sub AnalysisShiwakeRowAdd(ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow,
                                      ByVal detailType As String,
                                      ByVal detailNumber As Integer,
                                      ByVal payment As String,
                                      ByVal receiptYoso As String,
                                      ByVal detailDate As String,
                                      ByVal taxRate As String,
                                      ByVal amount As Decimal,
                                      ByVal taxAmount As Decimal?,
                                      ByVal tekiyo As String,
                                      ByVal contents As String,
                                      ByVal invoiceNumber As String,
                                      ByVal invoiceName As String,
                                      ByVal invoiceStatus As String,
                                      ByVal tel As String,
                                      ByVal invoiceRegistrationDate As String,
                                      ByVal invoiceDisposalDate As String,
                                      ByVal invoiceExpireDate As String,
                                      ByVal kamokuInference As String,
                                      ByVal creditUsageDate As String,
                                      ByVal isSeizoConv As Boolean,
                                      ByVal uniqueKey As String,
                                      ByVal accBook_choboName As String,
                                      ByVal accBook_choboHojoName As String,
                                      ByVal accBook_aiteKamokuID As Integer,
                                      ByVal accBook_aiteHojoID As Integer,
                                      ByVal accBook_aiteBumonID As Integer,
                                      ByVal accBook_aiteKamokuName As String,
                                      ByVal accBook_aiteHojoName As String,
                                      ByVal accBook_SetType As Integer,
                                      ByVal accBook_MatchRate As Double,
                                      ByVal denpyoNumber As Integer,
                                      ByVal choboJiMappingRenban As Integer,
                                      ByVal choboJiNameMatchHojoID As Integer,
                                      ByVal angle As Double,
                                      ByVal analysInstructData As ZaiFw2FintechAnalysisInstructData,
                                      ByVal isErr As Boolean)

        ' When a re-make of the journal rows is running, the loop-exit flag is ignored; otherwise
        ' a set isAnalysisLoopExit leaves the row untouched.
        If Not isRemakeShiwake Then

            If isAnalysisLoopExit Then
                Exit Sub
            End If

        End If


        Dim cmm_komon_bumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing

        Dim HojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Nothing
        Dim KanjiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
        ' The counter-side rows declared here are never assigned in this method and reach
        ' SetAiteKamoku as Nothing.
        Dim aiteBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing
        Dim aiteHojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Nothing
        Dim aiteKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
        Dim denpyoSetDs As ZaiShiwakeDenpyoData
        Dim shiwakeDenpyoRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        ' Working copy of the tax-rate code; the reduced-rate step may replace it with "0" while
        ' taxRate keeps the imported value.
        Dim taxRateText As String = taxRate
        Dim zeiritsuDatas As ZaiFwZeiritsuListData()

        Dim tradeName As String
        Dim _isSetAiteKamoku As Boolean

        ''対象のCSV情報
        Dim targetCsv As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow =
            analysisListData.C_ZaiSharedImportDataList.
            FirstOrDefault(
                Function(dtRow As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow) dtRow.UniqueKeyText = uniqueKey)


        '支払方法のデフォルト

        If row.DataClass = ZaiFwConst.SharedImport.DataClass.Receipt.Value Then
            ' Receipts keep payment codes "1" to "4" as given; any other value, for example "7" or
            ' an empty string, falls back to the cash code.
            Select Case payment
                Case "1", "2", "3", "4"
                Case Else
                    payment = ZaiFwConst.SharedImport.Payment.Cash.Value
            End Select

        ElseIf row.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value OrElse
               row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then
            '通帳、帳簿の場合入出金ごとに支払い方法を設定(通帳は4,5ともに普通預金)
            If detailType = "2" Then
                ' detailType "2" selects the deposit code; every other value, including "3",
                ' selects the withdrawal code, so the payment passed in is discarded for these
                ' classes.
                payment = ZaiFwConst.SharedImport.Payment.PassBook_Deposit.Value
            Else
                payment = ZaiFwConst.SharedImport.Payment.PassBook_Withdrawals.Value
            End If
        ElseIf row.DataClass = ZaiFwConst.SharedImport.DataClass.Invoice.Value Then
            ' Invoices carry no payment method; the empty value is turned into a single space just
            ' below.
            payment = String.Empty
        End If

        ' An empty payment is stored as one space, so an invoice row ends up with " " rather than
        ' an empty string.
        If payment = String.Empty Then
            payment = Space(1)
        End If

        ' A zero amount leaves Kingaku null instead of storing 0.
        If amount = 0 Then
            row.SetKingakuNull()
        Else
            ' Non-zero amounts pass through CutDecimal with the ±99999999999 limits before being
            ' stored.
            row.Kingaku = DecimalUtil.CutDecimal(amount, 99999999999D, -99999999999D)
        End If

        ' Empty contents leave GenreName null.
        If contents <> "" Then
            row.GenreName = contents
        Else
            row.SetGenreNameNull()
        End If
        '帳簿はファイル名(取引名)をtradeNameに設定する
        tradeName = String.Empty
        '摘要内容(取引内容)
        Dim choboTekiyoNaiyo As String = contents

        ' Accounting books derive the trade name from the file name of the import entry whose
        ' UniqueKeyText equals uniqueKey, not from that entry's trade name.
        If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then
            Dim tradeNameChoboSplit As String = GetTradeNameFromFileName(targetCsv.FileName)

            ' With no name in the file name, the book name and book sub-account name stand in for
            ' trade name and contents.
            If tradeNameChoboSplit = String.Empty Then
                tradeName = accBook_choboName
                contents = accBook_choboHojoName
                row.GenreID = accBook_choboHojoName
            Else
                ' A name with exactly one underscore, such as "A_B", gives trade name "A" and
                ' contents and GenreID "B"; "A_B_C" splits into three parts, so the whole name
                ' becomes the trade name and contents stay unchanged.
                Dim splitChobo = tradeNameChoboSplit.Split("_"c)
                If splitChobo.Length = 2 Then
                    tradeName = splitChobo(0)
                    contents = splitChobo(1)
                    row.GenreID = splitChobo(1)
                Else
                    tradeName = tradeNameChoboSplit
                End If
            End If
        Else
            ' Other data classes take the trade name from the matching import entry.
            tradeName = targetCsv.TradeName
        End If

        ' Mapping serial numbers are cleared before lookup; MappingAiteRenban stays 0 for the
        ' fallback lookup further down.
        row.SetMappingJiRenbanNull()
        row.MappingAiteRenban = 0

        'Mappingデータの取得
        Dim JiKamokuRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Nothing
        Dim AiteKamokuRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Nothing

        ' Normalised contents text passed as an additional key to the mapping search, alongside
        ' the unchanged contents.
        Dim RemakeText As String = RemakeContentsText(contents, Space(1), 120)

        Dim isJikoMapping As Boolean = False

        ' For accounting books the payment chosen from deposit or withdrawal is replaced by a
        ' single space for the mapping lookup, so payment does not narrow the match.
        Dim strPayment As String = If(Not row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value, payment, Space(1))
        ' An accounting book with a pre-matched mapping serial (anything but -1) uses that mapping
        ' entry directly; all other cases search by trade name, contents, amount, class and
        ' payment.
        If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value AndAlso choboJiMappingRenban <> -1 Then


            JiKamokuRow = receiptImportData.FintechMappingReceiptData.M_ZaiSharedImportMapping.FirstOrDefault(Function(dr) dr.Renban = choboJiMappingRenban)
        Else
            JiKamokuRow = GetJiKamokuMappingRow(tradeName, contents, RemakeText, row.Kingaku, row.DataClass, strPayment)
        End If

        If JiKamokuRow IsNot Nothing Then
            ' A mapping with KamokuNaibuID 0 names no account, so it neither counts as own mapping
            ' nor records MappingJiRenban.
            If JiKamokuRow.KamokuNaibuID <> 0 Then
                isJikoMapping = True
                row.MappingJiRenban = JiKamokuRow.Renban
            End If
        End If


        ' Nothing means the side of the own account is unknown; True puts it on the debit side,
        ' False on the credit side.
        Dim isKariInput As Nullable(Of Boolean) = Nothing

        '入力検証

        If row.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value Then
            ' Passbook deposits (detailType "2") put the bank account on the debit side, all other
            ' lines on the credit side.
            isKariInput = If(detailType = "2", True, False)

        ElseIf row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then
            If JiKamokuRow IsNot Nothing Then
                If JiKamokuRow.KamokuNaibuID <> 0 Then

                    ' Accounting books decide the side from the mapped account's own debit/credit
                    ' class; without a mapped account, or when the account is not in the master,
                    ' the side stays unknown.
                    Dim curKanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = KanjoKamokuData.M_ZaiKanjoKamoku.FirstOrDefault(Function(kr) kr.KamokuNaibuID = JiKamokuRow.KamokuNaibuID)

                    If curKanjoKamoku IsNot Nothing Then

                        ' Class "0" with detailType "2", or class "1" with detailType "3", gives
                        ' True; any other pairing jumps past the True assignment with False, so
                        ' class "0" with detailType "3" ends as False.
                        If curKanjoKamoku.KariKashiKbn = "0" AndAlso detailType = "2" Then

                        ElseIf curKanjoKamoku.KariKashiKbn = "1" AndAlso detailType = "3" Then

                        Else
                            isKariInput = False
                            GoTo KARIKASHI_END
                        End If

                        isKariInput = True
KARIKASHI_END:

                    End If
                End If
            End If

        Else

            ' Receipts, invoices, credit and other classes start with the own account on the
            ' credit side; a negative amount can still flip it below.
            isKariInput = False

        End If

        '金額のマイナス変換
        If row.Kingaku < 0 Then
            ' A negative amount flips the side and stores the absolute value, so -500 on the
            ' credit side becomes 500 on the debit side; when the side is unknown, Not Nothing
            ' stays Nothing.
            isKariInput = Not isKariInput
            row.Kingaku = row.Kingaku * -1
        End If

        '税額のマイナス変換
        If taxAmount IsNot Nothing AndAlso taxAmount < 0 Then
            ' Only the sign of the tax amount is dropped; the side is decided by the amount alone.
            taxAmount = taxAmount * -1
        End If

        ' Each detail starts with sub-number 0 and sorts by its detail number.
        row.UniqueKey = uniqueKey
        row.UniqueKeyNumber = detailNumber
        row.UniqueKeySubNumber = 0
        row.UniqueKeyNumberForSort = row.UniqueKeyNumber


        ' Category mapping for the receipt element code of the current office; Nothing when the
        ' code has no entry.
        Dim mappingYosoRow As ZaiFintechYosoConvertReceiptData.M_ZaiFintechYosoConvertReceiptRow = receiptImportData.FintechYosoConvertReceiptData.M_ZaiFintechYosoConvertReceipt.FindByJimushoIDReceiptYoso(UserContext.JimushoID, receiptYoso)

        ' Accounting-book lines with a counter-account name show that name as the category, even
        ' when no element mapping exists; CategoryID is set only when one does.
        If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value AndAlso accBook_aiteKamokuName.Trim() <> String.Empty Then


            If accBook_aiteHojoName.Trim() = String.Empty Then
                row.CategoryName = accBook_aiteKamokuName
            Else
                ' Each name is cut to 22 bytes and the two are placed on separate lines.
                row.CategoryName = Strings.MidB(accBook_aiteKamokuName, 1, 22) & vbCrLf & Strings.MidB(accBook_aiteHojoName, 1, 22)
            End If

            row.AiteKamokuName = accBook_aiteKamokuName
            row.AiteHojoName = accBook_aiteHojoName
            If mappingYosoRow IsNot Nothing Then
                row.CategoryID = receiptYoso
            End If
        ElseIf mappingYosoRow IsNot Nothing Then
            ' A line break follows each "] ", so "[A] B" shows as "[A]" over "B".
            row.CategoryName = Replace(mappingYosoRow.ReceiptYosoName, "] ", "]" & vbCrLf)
            row.CategoryID = receiptYoso


        End If

        ' The serial number equals the number of rows already held in the input control's table at
        ' the time this detail is processed.
        row.SerialNumber = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count

        row.DeleteKbn = False
        row.KessanKbn = "0"
        row.NaibuTorihikiKbn = False
        row.InputSortNumber = 0

        ' Detail voucher numbers are kept only when passbook numbering is off, and only their last
        ' six digits: 12345678 becomes 345678; otherwise the number is 0.
        row.DenpyoNumber = If(denpyoNumber > 0 AndAlso FintechInfoData.M_ZaiFintechInfo(0).SuitochoDenpyoNumbering = False, denpyoNumber Mod 1000000, 0)
        row.SetKakuninMarkNaibuIDNull()
        row.Status = ""
        ' StaticStatus starts at 0; the duplicate check below sets 3 and an analysis error sets 2.
        row.StaticStatus = 0
        row.IsAnalyzeError = False
        row.MappingYoso = String.Empty

        row.DenpyoDate = GetDate(detailDate)


#Region "AI解析"

        ' Both sides are reset to blank account, sub-account and department with default tax
        ' fields, so the mapping steps below fill a clean row.
        row.KariKamokuNaibuID = 0
        row.KariKamokuCode = ""
        row.KariKamokuName = ""
        row.KariHojoNaibuID = 0
        row.KariHojoCode = ""
        row.KariHojoName = ""
        row.SetKariBumonNaibuIDNull()
        row.KariBumonCode = ""
        row.KariHojoShiyoKbn = False
        row.KariSpaceHojoShiyoKbn = False
        row.KariBumonShiyoKbn = False
        row.KariProjectShiyoKbn = False
        row.KariInputKbn = "0"
        row.KariZeiritsuKbn = "0"
        row.KariKazeiKbn = 0
        row.KariSeikyuKbn = "2"
        row.KashiKamokuNaibuID = 0
        row.KashiKamokuCode = ""
        row.KashiKamokuName = ""
        row.KashiHojoNaibuID = 0
        row.KashiHojoCode = ""
        row.KashiHojoName = ""
        row.SetKashiBumonNaibuIDNull()
        row.KashiBumonCode = ""
        row.KashiHojoShiyoKbn = False
        row.KashiSpaceHojoShiyoKbn = False
        row.KashiBumonShiyoKbn = False
        row.KashiProjectShiyoKbn = False
        row.KashiInputKbn = "0"
        row.KashiZeiritsuKbn = "0"
        row.KashiKazeiKbn = 0
        row.KashiSeikyuKbn = "2"

        ' Without a usable own mapping, a mapping entry of the same data class with serial
        ' MappingAiteRenban, still 0 here, is tried as the fallback own account.
        If isJikoMapping = False Then
            '＠＠＠ MappingのAIデータ取得 ＠＠＠
            Dim aiteMappingRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = receiptImportData.FintechMappingReceiptData.M_ZaiSharedImportMapping.FirstOrDefault(
                Function(dr) dr.DataClass = row.DataClass _
                             AndAlso dr.Renban = row.MappingAiteRenban _
                             )

            If aiteMappingRow IsNot Nothing AndAlso aiteMappingRow.KamokuNaibuID <> 0 Then
                JiKamokuRow = aiteMappingRow
            ElseIf row.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value OrElse row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then

                If Not isKariInput.HasValue Then
                    ' Passbook and accounting-book rows without a usable fallback get the -999
                    ' marker on the own-account side, or on both sides when the side is unknown;
                    ' later checks treat any ID not above 0 as unset.
                    row.KariKamokuNaibuID = -999
                    row.KashiKamokuNaibuID = -999
                Else
                    If isKariInput Then
                        row.KariKamokuNaibuID = -999
                    Else

                        row.KashiKamokuNaibuID = -999
                    End If
                End If


            End If

        End If
        '＠＠＠ 対象勘定科目行の取得 ＠＠＠
        If JiKamokuRow IsNot Nothing Then

            ' A mapping row without an account marks the sides the same way for passbook and
            ' accounting book and skips all account filling; other classes continue with account
            ' ID 0.
            If JiKamokuRow.KamokuNaibuID = 0 Then

                If row.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value OrElse row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then

                    If Not isKariInput.HasValue Then
                        row.KariKamokuNaibuID = -999
                        row.KashiKamokuNaibuID = -999
                    Else
                        If isKariInput Then
                            row.KariKamokuNaibuID = -999
                        Else
                            row.KashiKamokuNaibuID = -999
                        End If
                    End If

                    GoTo PASSBOOK_END
                End If

            End If

            '仕訳デフォルト
            If isKariInput.HasValue Then

                '＠＠＠ 冠事科目行の設定 ＠＠＠
                KanjiKamokuRow = GetKanjoKamokuRow(JiKamokuRow.KamokuNaibuID)

                ' Reached only when the side is known; an account ID missing from the master
                ' yields no account, sub-account or department data.
                If KanjiKamokuRow IsNot Nothing Then
                    SetKamokuData(isKariInput, KanjiKamokuRow, row)


                    '＠＠＠ 補助科目行の取得 ＠＠＠
                    If KanjiKamokuRow.HojoShiyoKbn Then
                        ' A sub-account is set only when the account uses sub-accounts; the
                        ' mapping's sub-account wins, and otherwise accounting books fall back to
                        ' the name-matched sub-account when it is not -1.
                        If Not JiKamokuRow.IsHojoNaibuIDNull Then
                            HojoKamokuRow = GetHojoKamokuRow(JiKamokuRow.KamokuNaibuID, JiKamokuRow.HojoNaibuID)
                            SetHojoData(isKariInput, HojoKamokuRow, row)
                        Else
                            If choboJiNameMatchHojoID <> -1 Then
                                If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then
                                    HojoKamokuRow = GetHojoKamokuRow(JiKamokuRow.KamokuNaibuID, choboJiNameMatchHojoID)
                                    SetHojoData(isKariInput, HojoKamokuRow, row)
                                End If

                            End If
                        End If
                    End If

                End If

                '＠＠＠ 部門情報 ＠＠＠
                If KanjiKamokuRow IsNot Nothing Then

                    ' Department data is skipped unless department management is on and the
                    ' account uses departments, or project management is on and the account uses
                    ' projects.
                    If Not (BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso KanjiKamokuRow.BumonShiyoKbn) _
                        AndAlso Not (BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso KanjiKamokuRow.ProjectShiyoKbn) Then
                        GoTo SKIP_BUMON
                    End If

                    cmm_komon_bumon = GetBumonRow(JiKamokuRow.BumonNaibuID)

                    SetBumonData(isKariInput, cmm_komon_bumon, row)

                End If
            End If

' Target of the department skip; it sits inside the mapping branch, so processing continues with
' the description.
SKIP_BUMON:
        End If


' Target for passbook and accounting-book rows whose mapping names no account; both sides keep the
' markers set above.
PASSBOOK_END:


#End Region


#Region "相手科目摘要をセット" '12/18日付の修正。３項目で登録...「摘要(カナ)+相手科目摘要」　又は　「摘要(カナ)+取引名」　



        ' The imported description is the base of the row's Tekiyo in every branch below.
        Dim sJisTekiyo As String = tekiyo




        Dim yokinKariKashiKbn As String = String.Empty

        ' An unknown side gives an empty class string.
        If Not isKariInput.HasValue Then
            yokinKariKashiKbn = String.Empty
        ElseIf isKariInput Then
            yokinKariKashiKbn = "1"
        Else
            yokinKariKashiKbn = "0"
        End If

        '預金科目の貸借区分（借方(1)/貸方(0)）
        If (row.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value) _
                OrElse (row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value) Then
            ' Only passbook and accounting-book rows record the deposit account's side.
            row.YokinKariKashiKbn = yokinKariKashiKbn
        End If


        ' SetAiteKamoku fills the counter side from the accounting-book counter IDs and names, the
        ' payment, the own mapping and the element mapping; it gets the book contents saved before
        ' the file-name split replaced contents.
        _isSetAiteKamoku = SetAiteKamoku(row,
                                         False,
                                         isKariInput,
                                         payment,
                                         accBook_aiteKamokuID,
                                         accBook_aiteHojoID,
                                         accBook_aiteBumonID,
                                         accBook_aiteKamokuName,
                                         accBook_aiteHojoName,
                                         choboTekiyoNaiyo,
                                         isSeizoConv,
                                         accBook_SetType,
                                         JiKamokuRow,
                                         AiteKamokuRow,
                                         aiteKanjoKamokuRow,
                                         aiteHojoKamokuRow,
                                         aiteBumonRow,
                                         mappingYosoRow)

        ' Accounting books, rows with no contents, and non-passbook, non-credit rows while Filler3
        ' is off keep the description alone; the rest append the contents.
        If (row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value) Then
            row.Tekiyo = sJisTekiyo
        ElseIf contents = String.Empty OrElse (row.DataClass <> ZaiFwConst.SharedImport.DataClass.Passbook.Value AndAlso
                                                row.DataClass <> ZaiFwConst.SharedImport.DataClass.Credit.Value AndAlso
                                                FintechInfoData.M_ZaiFintechInfo(0).Filler3 = False) Then
            row.Tekiyo = sJisTekiyo
        Else
            Dim spaceText As String
            Dim tekiyoHanki As String

            'SetAiteKamokuの部分を移動
            If sJisTekiyo.Trim() <> String.Empty AndAlso contents.Trim() <> String.Empty Then
                ' The space separator is used only when both description and contents are
                ' non-blank.
                tekiyoHanki = Space(1)
            Else
                tekiyoHanki = String.Empty
            End If

            spaceText = tekiyoHanki
            ' Bytes left for contents within 72 after the description and one separator byte: a
            ' 30-byte description leaves 41 bytes, while one of 71 bytes or more leaves nothing to
            ' append.
            Dim remakeTekiyo As Integer = 72 - (sJIS.GetByteCount(sJisTekiyo) + 1)
            row.Tekiyo = sJisTekiyo & If(contents <> String.Empty AndAlso remakeTekiyo >= 1, spaceText & RemakeContentsText(contents, ",", remakeTekiyo), String.Empty)
        End If

        If AiteKamokuRow IsNot Nothing Then
            ' A counter mapping row adds its own description through SetAiteMapTekiyo.
            SetAiteMapTekiyo(row, AiteKamokuRow)
        End If

        ' Ver4.1.0.1 カード摘要追記
        If creditUsageDate <> String.Empty Then
            ' A usage date that GetDate yields as the default Date adds nothing.
            Dim cradTekiyo As Date = GetDate(creditUsageDate)
            If cradTekiyo <> Nothing Then
                ' The card usage date is prefixed as month/day without leading zeros plus a space,
                ' and the prefix is kept in CrediTekiyoRemoveText.
                row.CrediTekiyoRemoveText = String.Format("{0:M/d} ", cradTekiyo)
                row.Tekiyo = row.CrediTekiyoRemoveText & row.Tekiyo
            End If
        End If

#End Region

        ' Tekiyo is cut to 72 bytes, or 74 when it holds a line break, leaving room for the
        ' two-byte CR LF.
        row.Tekiyo = Strings.MidB(row.Tekiyo, 1, If(row.Tekiyo.IndexOf(vbNewLine) = -1, 72, 74)) '72byteに制限
        ' The trade name is cut to 200 bytes.
        row.TradeName = Strings.MidB(tradeName, 1, 200)
        row.Paymant = payment

        row.IsPointPay = False


        ' An unknown side stores DBNull in the own debit/credit class.
        If isKariInput Is Nothing Then
            row.NJiKarikashiKbn = System.DBNull.Value
        Else
            row.JiKarikashiKbn = isKariInput
        End If

        ' With name matching on, accounting-book rows show the match rate and set-type label in
        ' PlaceName, so 87.5 with label L gives "類似:87.50%L"; set type 0 leaves PlaceName
        ' untouched. All other rows show the invoice number.
        If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value AndAlso FintechInfoData.M_ZaiFintechInfo(0).UseNameMatch Then
            If accBook_SetType > 0 Then
                row.PlaceName = String.Format("類似:{0:##0.00}%{1}", accBook_MatchRate, _accbook_SetType(accBook_SetType))
            End If

        Else
            row.PlaceName = invoiceNumber
        End If

        row.InvoiceNumber = invoiceNumber
        ' Status codes 90, 91 and 99 put a bracketed label before the invoice name; other codes
        ' leave just the name.
        Select Case invoiceStatus
            Case "90"
                row.InvoiceName = "(失効)"
            Case "91"
                row.InvoiceName = "(取消)"
            Case "99"
                row.InvoiceName = "(登録なし)"
            Case Else
                row.InvoiceName = ""
        End Select
        row.InvoiceName += invoiceName
        row.InvoiceStatus = invoiceStatus
        ' Invoice dates are converted from the imported strings through GetDate.
        row.InvoiceRegistrationDate = GetDate(invoiceRegistrationDate)
        row.InvoiceDisposalDate = GetDate(invoiceDisposalDate)
        row.InvoiceExpireDate = GetDate(invoiceExpireDate)

        'インボイスステータス及び番号がない場合
        If row.InvoiceStatus.Trim() = String.Empty AndAlso row.InvoiceNumber.Trim() = String.Empty Then

            'AI-OCRの結果である場合
            If row.DataClass = ZaiFwConst.SharedImport.DataClass.Receipt.Value OrElse
               row.DataClass = ZaiFwConst.SharedImport.DataClass.Invoice.Value Then

                If Not ZaiFtUiUtil.IsPublicTransport(row.TradeName, contents, receiptYoso, row.Kingaku) Then '会社名はTradeNameであり、sSName（会社名）とsTekiyoNaiyouではない
                    '公共交通機関でない場合、未登録事業者を入力
                    row.InvoiceStatus = "99"
                End If
            End If
        End If

        '通帳の場合かつ再仕訳の場合
        If row.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value AndAlso
           analysInstructData.IsReparse AndAlso
           row.DenpyoDate <> Nothing AndAlso
            shiwakeDenpyoData.V_ZaiShiwakeDenpyo.FirstOrDefault(Function(dt As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow)
                                                                    Return (dt.DenpyoDate = row.DenpyoDate AndAlso
                                                                            dt.TorihikisakiNaibuID = 0 AndAlso
                                                                            dt.Kingaku = row.Kingaku)
                                                                End Function) IsNot Nothing Then
            ' Re-analysed passbook rows with a date are flagged when an existing voucher has the
            ' same date and amount and trading-partner ID 0; the non-empty Status then keeps
            ' ImportFlg off below.
            row.Status = "重複確認"

            row.IsNeedDuplicateCheck = True

            row.StaticStatus = 3

        End If


        '解析不能の場合(状態を解析不能にする
        If isErr Then
            ' An analysis error overrides any duplicate status and the row is not imported.
            row.ImportFlg = False
            row.Status = "解析不能"
            row.StaticStatus = 2
            row.IsAnalyzeError = True
        Else
            '重複データのフラグがある場合
            If row.Status <> "" Then
                ' A non-empty Status here comes from the duplicate check above.
                row.ImportFlg = False
            Else
                ' The import flag is set only when the date's month allows journal input and that
                ' month is not confirmed; anything else leaves it off.
                Dim tsukisu As CZaiTsukisuData.C_ZaiTsukisuRow = GetTsukisuData(row.DenpyoDate)
                '月次締の場合
                If tsukisu IsNot Nothing AndAlso tsukisu.ShiwakeInputUmu = True Then


                    Dim tsukisuLogicGw As New ZaiFwTsukisuCalcLogicGW

                    ' IsKakuteiTsukiDBLess checks the period, month and day against the control's
                    ' confirmed-month data; a confirmed month blocks import.
                    If tsukisuLogicGw.IsKakuteiTsukiDBLess(Me.UserContext, tsukisu.KiKbn, row.DenpyoDate.Month, row.DenpyoDate.Day, uclShiwakeInput.ShiwakeKakuteiTsukiData) Then
                        row.ImportFlg = False
                    Else
                        row.ImportFlg = True
                    End If

                Else
                    '通常の場合
                    row.ImportFlg = False
                End If
            End If
        End If


        ' Path shows the first PDF page image when present, else the image file; FileName holds
        ' the image file path in both cases.
        If analysInstructData.PDFImagePath Is Nothing OrElse analysInstructData.PDFImagePath.Count = 0 Then
            row.Path = analysInstructData.ImageFullPath
        Else
            row.Path = analysInstructData.PDFImagePath(0)
        End If
        row.FileName = analysInstructData.ImageFullPath

        row.ReceiptKamokuInferenceData = kamokuInference
        ' Hyphens are removed from the phone number, so "012-345" becomes "012345".
        row.TelephoneNumber = tel.Replace("-", "").Trim

#Region "消費税勘定科目"

        '税率コード
        zeiritsuDatas = (New ZaiFwShohizeiKbnLogicGW).GetZeiritsuList(UserContext, Zeiritsu, BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, If(row.DenpyoDate <> Nothing, row.DenpyoDate, yokkiToDate))

        '@@@ 移項 (追金科目登録日付)の税率データを取得
        Dim sirTaxRate = (From zeiritsuData _
                          In zeiritsuDatas _
                          Where zeiritsuData.ZeiritsuKbn = taxRateText _
                          ).FirstOrDefault()

        '@@@ 軽減売上の税率区分の読み替え

        If (sirTaxRate IsNot Nothing) AndAlso (sirTaxRate.IsReducedTax = False) Then

            ' A rate found in the list and not reduced is rewritten to code "0" when the list
            ' holds that code; reduced rates and codes missing from the list keep the imported
            ' code.
            Dim sirTaxRateDefault As ZaiFwZeiritsuListData = (From zeiritsuData _
                                                   In zeiritsuDatas _
                                                   Where zeiritsuData.ZeiritsuKbn = "0" _
                                                   ).FirstOrDefault()

            If sirTaxRateDefault IsNot Nothing Then

                ' This rewrite also lets the rate-"0" override near the end apply to non-reduced
                ' rates on receipts and other non-bank classes.
                taxRateText = sirTaxRateDefault.ZeiritsuKbn

            End If

        End If

        '請求書登録番号の表示切替対応
        Dim SeikyuTempData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuLogicGW.GetSeikyuKbn(UserContext, If(Not row.DenpyoDate.Equals(DateTime.MinValue), row.DenpyoDate, yokkiToDate), True, True)

        '仕訳伝票の作成
        denpyoSetDs = New ZaiShiwakeDenpyoData

        ' A one-row voucher dataset carries the chosen accounts and amount into
        ' CallShohizeiKbnDefault; here it is used only for that call.
        shiwakeDenpyoRow = denpyoSetDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        shiwakeDenpyoRow.JimushoID = Me.UserContext.JimushoID
        shiwakeDenpyoRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
        shiwakeDenpyoRow.SerialNumber = 0
        denpyoSetDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shiwakeDenpyoRow)

        ' Falls back to yokkiToDate when the row's date is unset.
        shiwakeDenpyoRow.DenpyoDate = If(row.DenpyoDate <> Nothing, row.DenpyoDate, yokkiToDate)
        shiwakeDenpyoRow.KariKamokuNaibuID = row.KariKamokuNaibuID
        shiwakeDenpyoRow.KariHojoNaibuID = row.KariHojoNaibuID
        shiwakeDenpyoRow.KariBumonNaibuID = row.KariBumonNaibuID
        shiwakeDenpyoRow.KashiKamokuNaibuID = row.KashiKamokuNaibuID
        shiwakeDenpyoRow.KashiHojoNaibuID = row.KashiHojoNaibuID
        shiwakeDenpyoRow.KashiBumonNaibuID = row.KashiBumonNaibuID
        shiwakeDenpyoRow.Kingaku = row.Kingaku

        ' Only positive IDs count, so -999 markers and 0 are treated as missing: debit 15 with
        ' credit -999 gives KarikataOnly.
        Dim mode As ShohizeiKbnDefaultMode = ShohizeiKbnDefaultMode.none
        If shiwakeDenpyoRow.KariKamokuNaibuID > 0 Then
            If shiwakeDenpyoRow.KashiKamokuNaibuID > 0 Then
                mode = ShohizeiKbnDefaultMode.KariKashi
            Else
                mode = ShohizeiKbnDefaultMode.KarikataOnly
            End If
        ElseIf shiwakeDenpyoRow.KashiKamokuNaibuID > 0 Then
            mode = ShohizeiKbnDefaultMode.KashikataOnly
        End If

        If mode <> ShohizeiKbnDefaultMode.none Then
            Dim shohizeiKbnDefaultOutput As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData =
                CallShohizeiKbnDefault(denpyoSetDs, zeiritsuDatas)

            If mode = ShohizeiKbnDefaultMode.KariKashi OrElse mode = ShohizeiKbnDefaultMode.KarikataOnly Then
                row.KariInputKbn = shohizeiKbnDefaultOutput.KariInputKbn
                ' The imported rate replaces the default unless it is blank or the default is "0";
                ' default "1" with imported "2" stores "2".
                row.KariZeiritsuKbn = If(taxRateText.Trim = String.Empty OrElse
                                         shohizeiKbnDefaultOutput.KariZeiritsuKbn = "0",
                                         shohizeiKbnDefaultOutput.KariZeiritsuKbn,
                                         taxRateText)
                row.KariKazeiKbn = shohizeiKbnDefaultOutput.KariKazeiKbn
                row.KariSeikyuKbn = shohizeiKbnDefaultOutput.KariSeikyuKbn

                ' The own mapping row feeds the debit side when the own account is on the debit
                ' side, otherwise the counter mapping row does; the credit-side call below mirrors
                ' this.
                ZaiFtUiUtil.SetMappinfShohizeiData(UserContext, True, If(isKariInput, JiKamokuRow, AiteKamokuRow), row,
                                                   Me.uclShiwakeInput.InvoiceKeikasochiFrom,
                                                   Me.uclShiwakeInput.InvoiceKeikasochiTo,
                                                   Me.KazeiKbn,
                                                   SeikyuTempData,
                                                   Me.uclShiwakeInput.SeikyuDataMaster)

            End If

            If mode = ShohizeiKbnDefaultMode.KariKashi OrElse mode = ShohizeiKbnDefaultMode.KashikataOnly Then
                row.KashiInputKbn = shohizeiKbnDefaultOutput.KashiInputKbn
                row.KashiZeiritsuKbn = If(taxRateText.Trim = String.Empty OrElse
                                         shohizeiKbnDefaultOutput.KashiZeiritsuKbn = "0",
                                         shohizeiKbnDefaultOutput.KashiZeiritsuKbn,
                                         taxRateText)
                row.KashiKazeiKbn = shohizeiKbnDefaultOutput.KashiKazeiKbn
                row.KashiSeikyuKbn = shohizeiKbnDefaultOutput.KashiSeikyuKbn


                ZaiFtUiUtil.SetMappinfShohizeiData(UserContext, False, If(isKariInput, AiteKamokuRow, JiKamokuRow), row,
                                                   Me.uclShiwakeInput.InvoiceKeikasochiFrom,
                                                   Me.uclShiwakeInput.InvoiceKeikasochiTo,
                                                   Me.KazeiKbn,
                                                   SeikyuTempData,
                                                   Me.uclShiwakeInput.SeikyuDataMaster)

            End If

        End If

        ' Reset here and set only when tax separation yields an amount different from the imported
        ' one.
        row.IsZeigakuOverWrite = False

        'インボイスの適用判定に利用する "振替科目" が設定されている場合、請求書・仕入区分の設定を行う
        If row.KariKamokuNaibuID > 0 AndAlso row.KashiKamokuNaibuID > 0 Then

            uclShiwakeInput.SetInvoiceShiireKojoSeikyuKbn(row, shiwakeDenpyoRow.DenpyoDate, SeikyuTempData)
            row.NotSetInvoiceSeikyuKbn = False
        Else
            row.NotSetInvoiceSeikyuKbn = True
        End If

        If taxAmount IsNot Nothing Then

            ' The tax amount is stored only when neither side's taxable class is in
            ' KazeiKbnKamotsuList and neither is 99.
            Dim chkTaxRateKariResult As Boolean = KazeiKbnKamotsuList.Contains(row.KariKazeiKbn)
            Dim chkTaxRateKashiResult As Boolean = KazeiKbnKamotsuList.Contains(row.KashiKazeiKbn)

            If Not chkTaxRateKariResult AndAlso Not chkTaxRateKashiResult AndAlso row.KariKazeiKbn <> 99 AndAlso row.KashiKazeiKbn <> 99 Then

                ' Bounded with the ±9999999999 limits through CutDecimal.
                row.Shohizeigaku = DecimalUtil.CutDecimal(taxAmount, 9999999999D, -9999999999D)

                '再振り分け
                If row.KariInputKbn = "2" OrElse row.KashiInputKbn = "2" Then

                    Dim kariSeikyuKbn As String = row.KariSeikyuKbn
                    Dim kashiSeikyuKbn As String = row.KashiSeikyuKbn

                    Dim kariKojoRow As ZaiFwSeikyuKbnData = SeikyuTempData.FirstOrDefault(Function(sir As ZaiFwSeikyuKbnData) sir.SeikyuKbn = kariSeikyuKbn)
                    Dim kashiKojoRow As ZaiFwSeikyuKbnData = SeikyuTempData.FirstOrDefault(Function(sir As ZaiFwSeikyuKbnData) sir.SeikyuKbn = kashiSeikyuKbn)

                    '①貸借両方が仕入控除
                    '②片方が仕入控除。同額の非課税科目が設定されている

                    Dim chkResult As Boolean = False

                    ' A seikyu entry with ControlKbn "2" on the debit side, or else on the credit
                    ' side, clears the tax amount before separation.
                    If kariKojoRow IsNot Nothing AndAlso kariKojoRow.ControlKbn = "2" Then
                        chkResult = True
                    ElseIf kashiKojoRow IsNot Nothing AndAlso kashiKojoRow.ControlKbn = "2" Then
                        chkResult = True
                    End If

                    If chkResult = True Then
                        row.Shohizeigaku = 0
                    End If

                    Dim bunriResult As ZaiFw2ZeigakuShiwakeBunriOutputData = Me.uclShiwakeInput.CallZeigakuShiwakeBunri(chkResult, row, False)


                    ' When separation happens, a cleared tax amount takes the second voucher row's
                    ' amount; otherwise a differing second amount sets IsZeigakuOverWrite.
                    If bunriResult.BunriKbn = True Then
                        If row.Shohizeigaku = 0 Then
                            row.Shohizeigaku = bunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku
                        Else
                            If bunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku <> taxAmount Then
                                row.IsZeigakuOverWrite = True
                            End If
                        End If
                    End If


                End If

            End If

        End If

        '消費税額が分割区分のとき、非表示かつデフォルトコントロール表示とする
        row.IsZeigakuDenpyoOmit = BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn

        ' The NotSet fields are cleared, then filled only for rows that lack an account on either
        ' side.
        row.SetNotSetZeiritsuKbnNull()
        row.SetNotSetShohizeigakuNull()
        '消費税額のデフォルト対応
        If taxRateText.Trim() <> "" Then
            ' The imported rate and any non-zero tax amount are kept so they can be applied once
            ' both accounts are chosen.
            If row.KariKamokuNaibuID <= 0 OrElse row.KashiKamokuNaibuID <= 0 Then
                row.NotSetZeiritsuKbn = taxRateText
                If taxAmount IsNot Nothing AndAlso taxAmount <> 0 Then
                    row.NotSetShohizeigaku = taxAmount
                End If
            End If
        End If

        '重複データのコントロールを行う
        SetDuplicate(row, False)

        '消費税が預金以外の場合対象外
        If taxRateText = "0" AndAlso (row.DataClass <> ZaiFwConst.SharedImport.DataClass.Passbook.Value AndAlso row.DataClass <> ZaiFwConst.SharedImport.DataClass.AccountingBook.Value) Then
            ' Rate "0" on non-bank classes forces the debit side to input class "0", rate "0",
            ' taxable class 72 and seikyu "2", overriding the defaults set above.
            row.KariInputKbn = "0"
            row.KariZeiritsuKbn = "0"
            row.KariKazeiKbn = 72
            row.KariSeikyuKbn = "2"

        End If

        ' Runs last, so special-case names see the final account and tax fields.
        row = ZaiFtUiUtil.SetTokureiName(UserContext, row, KanjoKamokuData, HojoKamoku, SeikyuTempData)

#End Region


#Region "消費税強制計算"

#End Region

        Me.Invoke(
            DirectCast(
                Sub()

                End Sub, Action))

        If dgdDataList.ActiveMRowIndex <> -1 Then

            Me.BeginInvoke(
                DirectCast(
                    Sub()

                    End Sub, Action))
        End If

    End Sub

#End Region

End Class
