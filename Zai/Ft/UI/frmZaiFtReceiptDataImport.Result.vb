' Turns analysis results into the screen's journal rows, keeps the status columns of the import
' list up to date while images are analysed, chooses own-account mapping rules, and prepares
' recovered results and name-matching data. SetAnalysisResult always does its work on the screen
' thread. It finds the list row by image hash and branches on the result's ImageType to build one
' row per amount or per non-deleted detail. It then enables that list row and tells
' streamDataAction the image is done. AnalysisStreamAction caches the first list row still marked
' 解析待ち and writes the kind, amount and date into it until EndRow or a failure moves it on.
' Recovered server results go through the same SetAnalysisResult path, once per image hash.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

' Written for this build: the members of the receipt import that its pieces call and no file holds.
' - SetAnalysisResult: one analysed image (the service's result, ZaiFwFintechAnalysisResultModel) becomes the
'   journal rows the screen lists: one row per amount of a receipt or invoice, per detail of a card statement,
'   passbook or ledger page, each filled by AnalysisShiwakeRowAdd (.11.vb) from the item of the result of the
'   same name; an image that could not be analysed gives one row marked so. Its list row is then enabled,
'   and the first one finished shows the screen (ShowAnalysComplete, which nothing else calls outside the
'   background mode).
' - AnalysisStreamAction (streamDataAction): what the analysis thread (.9.vb) shows of each image in the list as it goes: the kind
'   of document read, its name, date and amount, or why it was not read.
' - GetJiKamokuMappingRow: the own-account rule (KamokuType "0") of the mapping screens that the name,
'   contents and amount of a line meet, by priority; the default rule (Renban 0) is read by the caller itself.
' - IsAiteRuleOf: the counter-account rules of an own rule, which the counter rule search (.12.vb) reads; the
'   counter-account screen saves them under the own rule's Renban (no screen writes JiKamokuRenban or Sort).
Partial Public Class frmZaiFtReceiptDataImport

    ''' <summary>解析結果の表示(解析スレッドから呼ばれた時は画面スレッドで実行)</summary>
    Private Sub SetAnalysisResult(ByVal instructData As ZaiFw2FintechAnalysisInstructData, ByVal analysisResult As ZaiFwFintechAnalysisResultModel, ByVal isSeizo As Boolean, ByVal isError As Boolean)
        ' the analysis thread hands the result to the screen's thread (under Mono InvokeRequired can say False on it), so the rows
        ' are made once Load has joined initDataThread and its shiwakeDenpyoData is there (SetDuplicate)
        If Me.InvokeRequired OrElse Threading.Thread.CurrentThread Is threadAnalysis Then
            ' Invoke blocks until the screen thread has run this same method with the same
            ' arguments. That second pass goes past this check.
            Me.Invoke(setAnalysisResultDelegate, instructData, analysisResult, isSeizo, isError)
            Return
        End If
        ' The form may have been closed while the analysis thread was waiting.
        If Me.IsDisposed OrElse instructData Is Nothing Then Return

        ' List rows are keyed by image hash. A result for an image that is no longer listed is
        ' dropped and makes no rows.
        Dim listRow As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow = analysisListData.C_ZaiSharedImportDataList.FindByUniqueKey(instructData.ImageHashText)
        If listRow Is Nothing Then Return
        listRow.UniqueKeyText = listRow.UniqueKey
        ' The list row's ID is written to the instruction before any rows are built, because
        ' instructData is passed to each row.
        instructData.ImageListID = listRow.C_ZaiSharedImportDataListID

        ' An error result is treated as no result. It takes the "0" path, where Case Else makes a
        ' single row with the error flag set.
        Dim result As ZaiFwFintechAnalysisResultModel = If(isError, Nothing, analysisResult)
        Dim imageType As String = If(result Is Nothing, "0", result.ImageType)
        instructData.ImageType = imageType

        Select Case imageType
            Case "1", "2"
                Dim inv As ZaiFwFintechAnalysisInvoice = If(imageType = "1", result.Receipt, result.Invoice)
                Dim dataClass As String = If(imageType = "1", ZaiFwConst.SharedImport.DataClass.Receipt.Value, ZaiFwConst.SharedImport.DataClass.Invoice.Value)
                ' Names of the non-deleted details are joined with tabs into one contents string
                ' shared by every row of this image. For example, details A, deleted B and C give
                ' "A", a tab, then "C".
                Dim contents As String = If(inv.Details Is Nothing, "", String.Join(vbTab, inv.Details.Where(Function(d) Not d.IsDeleted).Select(Function(d) d.ItemName)))
                Dim amounts As List(Of ZaiFwFintechAnalysisInvoiceAmount) = If(inv.Amounts, New List(Of ZaiFwFintechAnalysisInvoiceAmount))
                ' When there is no amount breakdown, one amount is made from the total, with
                ' detail number 1 and an empty tax rate, so at least one row is attempted.
                If amounts.Count = 0 Then
                    amounts = New List(Of ZaiFwFintechAnalysisInvoiceAmount) From {New ZaiFwFintechAnalysisInvoiceAmount With {.DetailNumber = 1, .Amount = GetDecimalItemValue(inv.TotalAmount), .TaxRate = ""}}
                End If
                For Each amount As ZaiFwFintechAnalysisInvoiceAmount In amounts
                    AddResultRow(instructData, dataClass, imageType, amount.DetailNumber, "", GetStringItemValue(inv.Payment), inv.KamokuCode, GetStringItemValue(inv.ReceiptDate),
                                 amount.TaxRate, amount.Amount, amount.TaxAmount, GetStringItemValue(inv.StoreName), contents, inv, "", isSeizo)
                Next
            Case "3"
                Dim inv As ZaiFwFintechAnalysisInvoice = result.Credit
                ' A card statement gives one row per non-deleted detail, each with its own account
                ' code, tax rate, price and usage date, and the payment is fixed to the credit
                ' value. A statement with no details gives no rows.
                For Each detail As ZaiFwFintechAnalysisInvoiceDetail In If(inv.Details, New List(Of ZaiFwFintechAnalysisInvoiceDetail)).Where(Function(d) Not d.IsDeleted)
                    AddResultRow(instructData, ZaiFwConst.SharedImport.DataClass.Credit.Value, imageType, detail.DetailNumber, "", ZaiFwConst.SharedImport.Payment.Credit.Value, detail.KamokuCode,
                                 GetStringItemValue(inv.ReceiptDate), detail.TaxRate, detail.Price, Nothing, detail.ItemName, "", inv, detail.ItemDate, isSeizo)
                Next
            Case "4"
                ' Passbook rows put deposit or withdrawal in the detail-type slot, the comment in
                ' the contents slot, and pass no invoice.
                For Each detail As ZaiFwFintechAnalysisPassBookdetail In If(result.PassBook.Details, New List(Of ZaiFwFintechAnalysisPassBookdetail)).Where(Function(d) Not d.IsDeleted)
                    AddResultRow(instructData, ZaiFwConst.SharedImport.DataClass.Passbook.Value, imageType, detail.DetailNumber, detail.DepositWithdrawal, "", detail.KamokuCode,
                                 detail.DetailDate, "", detail.Amount, Nothing, detail.DetailType, NullReplace.NStr(detail.Comment), Nothing, "", isSeizo)
                Next
            Case "5"
                ' Accounting books are walked page by page. Each page's book name, sub-book name,
                ' JiMappingRenban and ChoboHojoID go to every row of that page. JournalNumber is
                ' read with Val, so text that does not start with a digit becomes 0.
                For Each page As ZaiFwFintechAnalysisAccountingBookPage In If(result.AccountingBook.AccountingPages, New List(Of ZaiFwFintechAnalysisAccountingBookPage))
                    For Each detail As ZaiFwFintechAnalysisAccountingBookDetail In If(page.Details, New List(Of ZaiFwFintechAnalysisAccountingBookDetail)).Where(Function(d) Not d.IsDeleted)
                        Dim row = NewResultRow(ZaiFwConst.SharedImport.DataClass.AccountingBook.Value, imageType)
                        AnalysisShiwakeRowAdd(row, detail.DetailType, detail.DetailNumber, "", detail.KamokuCode, detail.DetailDate, NullReplace.NStr(detail.TaxRate),
                                              detail.Amount, Nothing, NullReplace.NStr(detail.Comment), GetStringItemValue(page.BookAssistanceName), "", "", "", "", "", "", "", "", "", isSeizo,
                                              instructData.ImageHashText, GetStringItemValue(page.BookName), GetStringItemValue(page.BookAssistanceName),
                                              detail.AiteKamokuID, detail.AiteHojoID, 0, NullReplace.NStr(detail.CounterpartyName), NullReplace.NStr(detail.CounterpartyAssistanceName),
                                              detail.SetType, detail.AiteKamokuMatchRate, CInt(Val(detail.JournalNumber)), page.JiMappingRenban, page.ChoboHojoID, 0, instructData, False)
                        ' AddRowToList drops a row whose UniqueKey was left null or empty.
                        AddRowToList(row)
                    Next
                Next
            Case Else
                ' The final True marks an error row; amount 0 and empty texts fill the rest.
                AddResultRow(instructData, ZaiFwConst.SharedImport.DataClass.Receipt.Value, "0", 1, "", "", "", "", "", 0, Nothing, "", "", Nothing, "", isSeizo, True)
        End Select

        listRow.ImageType = CType(imageType, ZaiFw2Const.SharedImport.ImageType).I
        ' SetAllValue refreshes the journal input after each image's rows are added.
        uclShiwakeInput.SetAllValue()

        ' The list row's position in its table is used as the grid row index. The bounds check
        ' covers a grid that has fewer rows than the table.
        Dim index As Integer = analysisListData.C_ZaiSharedImportDataList.Rows.IndexOf(listRow)
        If index >= 0 AndAlso index < dgdDataList.MaxMRows Then
            dgdDataList.MRows(index).Enabled = True
            dgdDataList.MRows(index).CanActivate = True
        End If
        ' EndRow clears the cached row, so the next stream update picks the next row still
        ' waiting.
        streamDataAction.EndRow()

        ' 最初に解析が終わった画像で画面を表示する(一括解析はタスクバーから開く)
        If Not isAllAnalys AndAlso Not isRemakeShiwake AndAlso Me.Opacity = 0 Then
            ' Runs only while the form is still at Opacity 0 and neither batch analysis nor
            ' journal remaking is active.
            ShowAnalysComplete(index)
        End If
    End Sub

    ''' <summary>
    ''' The new row is not yet in the table; AddRowToList attaches it. Every row starts at page 1.
    ''' </summary>
    Private Function NewResultRow(ByVal dataClass As String, ByVal imageType As String) As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow
        Dim row = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow()
        row.DataClass = dataClass
        row.ImageType = imageType
        row.ImagePageNo = 1
        Return row
    End Function

    Private Sub AddRowToList(ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' The column is tested for DBNull first, because the typed UniqueKey property throws on a
        ' null value.
        If IsDBNull(row("UniqueKey")) OrElse row.UniqueKey = String.Empty Then Return
        uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.AddC_ZaiShiwakeListInputControlUseRow(row)
    End Sub

    ''' <summary>領収書・請求書・明細・通帳の1行を作って一覧に加える</summary>
    Private Sub AddResultRow(ByVal instructData As ZaiFw2FintechAnalysisInstructData, ByVal dataClass As String, ByVal imageType As String, ByVal detailNumber As Integer,
                             ByVal detailType As String, ByVal payment As String, ByVal receiptYoso As String, ByVal detailDate As String, ByVal taxRate As String,
                             ByVal amount As Decimal, ByVal taxAmount As Decimal?, ByVal tekiyo As String, ByVal contents As String, ByVal inv As ZaiFwFintechAnalysisInvoice,
                             ByVal creditUsageDate As String, ByVal isSeizo As Boolean, Optional ByVal isErr As Boolean = False)
        ' Invoice fields are read only when inv is given; for passbook and error rows they become
        ' empty strings. The mapping-related trailing arguments get fixed 0, empty or -1 values,
        ' unlike the accounting-book path, which fills them from the page.
        Dim row = NewResultRow(dataClass, imageType)
        AnalysisShiwakeRowAdd(row, NullReplace.NStr(detailType), detailNumber, NullReplace.NStr(payment), NullReplace.NStr(receiptYoso), NullReplace.NStr(detailDate),
                              NullReplace.NStr(taxRate), amount, taxAmount, NullReplace.NStr(tekiyo), NullReplace.NStr(contents),
                              If(inv Is Nothing, "", GetStringItemValue(inv.InvoiceNo)), If(inv Is Nothing, "", NullReplace.NStr(inv.InvoiceName)),
                              If(inv Is Nothing, "", NullReplace.NStr(inv.InvoiceStatus)), If(inv Is Nothing, "", GetStringItemValue(inv.Tel)),
                              If(inv Is Nothing, "", NullReplace.NStr(inv.InvoiceRegistrationDate)), If(inv Is Nothing, "", NullReplace.NStr(inv.InvoiceDisposalDate)),
                              If(inv Is Nothing, "", NullReplace.NStr(inv.InvoiceExpireDate)), NullReplace.NStr(receiptYoso), NullReplace.NStr(creditUsageDate), isSeizo,
                              instructData.ImageHashText, "", "", 0, 0, 0, "", "", 0, 0, 0, -1, -1, 0, instructData, isErr)
        AddRowToList(row)
    End Sub

    ''' <summary>相手科目の行(相手科目の画面が自科目の連番で保存する KamokuType "1" の行)が自科目 jiMap のものか</summary>
    Private Shared Function IsAiteRuleOf(ByVal m As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow, ByVal jiMap As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) As Boolean
        ' All four must agree: KamokuType "1" and the own rule's DataClass, Payment and Renban.
        Return m.KamokuType = "1" AndAlso m.DataClass = jiMap.DataClass AndAlso m.Payment = jiMap.Payment AndAlso m.Renban = jiMap.Renban
    End Function

    ''' <summary>自科目のマッピング(条件に合う優先順で最初のもの。既定行 Renban 0 は除く)</summary>
    Private Function GetJiKamokuMappingRow(ByVal tradeName As String, ByVal contents As String, ByVal remakeText As String, ByVal kingaku As Decimal,
                                           ByVal dataClass As String, ByVal payment As String) As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
        ' The candidates are own rules (KamokuType "0") with the same data class and payment,
        ' excluding Renban 0, tried in ascending PreferenceOrder. The first rule that passes every
        ' test is returned, and Nothing means none matched.
        For Each m As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow In
            From q In receiptImportData.FintechMappingReceiptData.M_ZaiSharedImportMapping
            Where q.KamokuType = "0" AndAlso q.DataClass = dataClass AndAlso q.Payment = payment AndAlso q.Renban <> 0
            Order By q.PreferenceOrder
            ' The trade name must match. The contents may match either through the contents or
            ' through the remark text. The amount test runs last.
            If Not IsAiteMapingHit(NullReplace.NStr(tradeName), m.TradeName, m.TradeNameConditions) Then Continue For
            If Not (IsAiteMapingHit(NullReplace.NStr(contents), m.Contents, m.ContentsConditions) OrElse
                    IsAiteMapingHit(NullReplace.NStr(remakeText), m.Contents, m.ContentsConditions)) Then Continue For
            If Not JudgeKingakuConditions(kingaku, m.KingakuConditions, True) Then Continue For
            Return m
        Next
        Return Nothing
    End Function

    ''' <summary>解析中に表示するダイアログ(解析準備中に出したもの。無ければ作る)</summary>
    Private ReadOnly Property AnalysisImageForm As Form
        Get
            ' The preparation dialog is reused while it is alive. A disposed dialog, or none at
            ' all, is recreated through ShowLoadProgress, which must set myProgress for this
            ' property to return a form.
            If myProgress Is Nothing OrElse myProgress.IsDisposed Then
                ShowLoadProgress("解析中...", "画像を解析中です。" & vbCrLf & "しばらくお待ちください。")
            End If
            Return myProgress
        End Get
    End Property

    ''' <summary>
    ''' A single instance serves the whole form and keeps the current list row between calls.
    ''' </summary>
    Private ReadOnly streamDataAction As New AnalysisStreamAction(Me)

    ''' <summary>
    ''' 解析中の画像(取込一覧で解析待ちの先頭行)に、読み取った帳票の種類・名称・日付・金額または読めなかった理由を表示します。
    ''' </summary>
    Private Class AnalysisStreamAction
        Private ReadOnly owner As frmZaiFtReceiptDataImport
        ''' <summary>
        ''' current is the list row being reported on, and partCount is the number of split-PDF
        ''' parts analysed for it.
        ''' </summary>
        Private current As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow
        Private partCount As Integer

        Public Sub New(ByVal owner As frmZaiFtReceiptDataImport)
            Me.owner = owner
        End Sub

        ''' <summary>解析中の一覧行(解析待ちの先頭行)。解析の指示にその行番号を持たせる</summary>
        Private Function Row() As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow
            ' The row is chosen lazily as the first one whose DataTypeName is still 解析待ち, and
            ' partCount restarts at 0. SetKind and SetNotRead overwrite DataTypeName, so after
            ' EndRow that row is no longer found and the next waiting row is picked.
            If current Is Nothing Then
                current = owner.analysisListData.C_ZaiSharedImportDataList.FirstOrDefault(Function(r) r.DataTypeName = "解析待ち")
                partCount = 0
                ' The instruction for the row's file gets the list ID, but only when one is
                ' registered under that path.
                If current IsNot Nothing AndAlso owner.imageAnalysisInstructData.ContainsKey(current.ImageFilePath) Then
                    owner.imageAnalysisInstructData(current.ImageFilePath).ImageListID = current.C_ZaiSharedImportDataListID
                End If
            End If
            Return current
        End Function

        ''' <summary>この画像の表示を終え、次の画像に移る</summary>
        Public Sub EndRow()
            current = Nothing
        End Sub

        ''' <summary>分割したPDFの1ファイル分を解析した</summary>
        Public Sub Add()
            If Row() Is Nothing Then Return
            ' Each analysed part increases the count in the amount column; for example, the third
            ' part of a split PDF shows 3 枚.
            partCount += 1
            current.AmauntOrCount = partCount
            current.Unit = "枚"
        End Sub

        Private Sub SetKind(ByVal dataClass As String, ByVal typeName As String, ByVal imageType As Integer, ByVal tradeName As String)
            If Row() Is Nothing Then Return
            current.DataType = dataClass
            current.DataTypeName = typeName
            current.ImageType = imageType
            current.TradeName = NullReplace.NStr(tradeName)
        End Sub

        Private Sub SetAmount(ByVal value As Decimal, ByVal unit As String)
            ' The value is clamped to the Integer range before CInt, so 3,000,000,000 is shown as
            ' 2,147,483,647 rather than overflowing.
            current.AmauntOrCount = CInt(Math.Min(Math.Max(value, Integer.MinValue), Integer.MaxValue))
            current.Unit = unit
        End Sub

        Public Sub CreateReceiptControl(ByVal counter As Integer, ByVal result As ZaiFwFintechAnalysisResultModel, ByVal instructData As ZaiFw2FintechAnalysisInstructData, ByVal storeName As String, ByVal storeTel As String)
            ' SetKind leaves current Nothing when no row is waiting, so the check below stops
            ' before any amount is written.
            SetKind(ZaiFwConst.SharedImport.DataClass.Receipt.Value, "ﾚｼｰﾄ･領収書", 1, storeName)
            If current Is Nothing Then Return
            SetAmount(owner.GetDecimalItemValue(result.Receipt.TotalAmount), "円")
            current.InvoiceNumber = owner.GetStringItemValue(result.Receipt.InvoiceNo)
        End Sub

        Public Sub CreateInvoiceControl(ByVal counter As Integer, ByVal result As ZaiFwFintechAnalysisResultModel, ByVal instructData As ZaiFw2FintechAnalysisInstructData, ByVal storeName As String, ByVal storeTel As String)
            SetKind(ZaiFwConst.SharedImport.DataClass.Invoice.Value, "請求書", 2, storeName)
            If current Is Nothing Then Return
            SetAmount(owner.GetDecimalItemValue(result.Invoice.TotalAmount), "円")
            current.InvoiceNumber = owner.GetStringItemValue(result.Invoice.InvoiceNo)
        End Sub

        Public Sub CreateCreditCardControlSeizo()
            ' Card statements set only the kind; no amount or invoice number is shown.
            SetKind(ZaiFwConst.SharedImport.DataClass.Credit.Value, "クレジット", 3, "")
        End Sub

        Public Sub CreatePassbookControl(ByVal result As ZaiFwFintechAnalysisResultModel, ByVal bookName As String)
            SetKind(ZaiFwConst.SharedImport.DataClass.Passbook.Value, "通帳", 4, bookName)
            If current Is Nothing Then Return
            ' Passbooks show a detail count, not an amount.
            SetAmount(If(result.PassBook.Details Is Nothing, 0, result.PassBook.Details.Count), "枚")
        End Sub

        Public Sub CreateAccountingBookControl(ByVal result As ZaiFwFintechAnalysisResultModel, ByVal bookName As String)
            SetKind(ZaiFwConst.SharedImport.DataClass.AccountingBook.Value, "出納帳", 5, bookName)
            If current Is Nothing Then Return
            SetAmount(If(result.AccountingBook.AccountingPages Is Nothing, 0, result.AccountingBook.AccountingPages.Count), "枚")
        End Sub

        Public Sub CreateOtherControl(ByVal counter As Integer, ByVal result As ZaiFwFintechAnalysisResultModel)
            ' The row gets no data class; its image type comes from the result's own code.
            SetKind("", "その他", CType(result.ImageType, ZaiFw2Const.SharedImport.ImageType).I, "")
        End Sub

        ''' <summary>帳票の日付</summary>
        Public Sub SetControlValue(ByVal value As Date, ByVal japaneseEra As JapaneseEra)
            If Row() Is Nothing Then Return
            current.TradeDateWareki = japaneseEra.Text2
            ' Year, month and day are right-aligned in widths of 4, 2 and 2, so a single-digit
            ' month or day gets a leading space instead of a zero.
            current.TradeDate = String.Format("{0,4}年{1,2}月{2,2}日", value.Year, value.Month, value.Day)
        End Sub

        Private Sub SetNotRead(ByVal reason As String)
            If Row() Is Nothing Then Return
            ' The reason replaces the kind name and ImageType becomes 0. EndRow then moves on, so
            ' a failed image is not picked again.
            current.DataTypeName = reason
            current.ImageType = 0
            EndRow()
        End Sub

        Public Sub SetAnalysisResultNA()
            SetNotRead("解析不能")
        End Sub

        Public Sub SetAnalysisResultFileNotFound()
            SetNotRead("ファイルなし")
        End Sub

        Public Sub SetAnalysisResultTimeOutError()
            SetNotRead("タイムアウト")
        End Sub

        Public Sub SetAnalysisResultNetError()
            SetNotRead("通信エラー")
        End Sub

        Public Sub SetAnalysisResultNG()
            SetNotRead("解析エラー")
        End Sub

        ''' <summary>一覧の行の帳票の種類(解析結果の ImageType)。controlType はその行の仕訳の数</summary>
        Public Function UpdateStatusControl(ByVal rowIndex As Integer, ByRef controlType As Integer) As String
            ' An out-of-range index returns "0" and leaves controlType unchanged.
            If rowIndex < 0 OrElse rowIndex >= owner.analysisListData.C_ZaiSharedImportDataList.Count Then Return "0"
            Dim listRow = owner.analysisListData.C_ZaiSharedImportDataList(rowIndex)
            ' controlType becomes the number of journal rows that share the list row's UniqueKey,
            ' and the grid is refreshed before the return.
            controlType = owner.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(r) r.UniqueKey = listRow.UniqueKey).Count()
            owner.dgdDataList.Refresh()
            Return listRow.ImageType.ToString()
        End Function
    End Class

End Class

''' <summary>取込仕訳の重複判定キーに入れる値の名前(CZaiShiwakeListInputControlUseData の PostData が引く名前)</summary>
Friend NotInheritable Class ZaiFtBusinessLogicData
    ''' <summary>
    ''' These values must stay the same as the names looked up when duplicate keys are built.
    ''' </summary>
    Public Const AccKey As String = "Acc"
    Public Const DateKey As String = "Date"
    Public Const KariKamokuKey As String = "KariKamoku"
    Public Const KashiKamokuKey As String = "KashiKamoku"
    Public Const KingakuKey As String = "Kingaku"
    Public Const TekiyoKey As String = "Tekiyo"
End Class

''' <summary>ファイルに保存できる辞書(取込の名称照合データ)</summary>
<Serializable>
Public Class SerializableDictionary(Of TKey, TValue)
    Inherits Dictionary(Of TKey, TValue)
End Class

' Written for this build: the server-side recovery of analysis results (Load, .3.vb) and the name-matching
' data the screen hands to the local matching service when it closes (FormClosed, .3.vb).
Partial Public Class frmZaiFtReceiptDataImport

    ''' <summary>サーバーが保持していた解析結果(画像のハッシュ文字列 → 結果)</summary>
    Private ApicateRecoveryData As Dictionary(Of String, ZaiFwFintechAnalysisResultModel)

    Private Delegate Sub DGSetApicateRecoveryData()

    ''' <summary>復元した解析結果のうち、この画面の画像でまだ結果の無いものを表示します</summary>
    Private Sub SetApicateRecoveryData()
        ' Images with no hash or no recovered result are skipped, and an image already in
        ' AnalysisFeedBackData is not shown a second time. A ReturnCode other than "00" is passed
        ' as an error, so it becomes a single error row.
        For Each instructData As ZaiFw2FintechAnalysisInstructData In imageAnalysisInstructData.Values
            Dim result As ZaiFwFintechAnalysisResultModel = Nothing
            If instructData.ImageHashText Is Nothing OrElse Not ApicateRecoveryData.TryGetValue(instructData.ImageHashText, result) Then Continue For
            If uclShiwakeInput.AnalysisFeedBackData.ContainsKey(instructData.ImageHashText) Then Continue For
            uclShiwakeInput.AnalysisFeedBackData.Add(instructData.ImageHashText, result)
            SetAnalysisResult(instructData, result, instructData.isSeizo, result.ReturnCode <> "00")
        Next
    End Sub

    ''' <summary>帳簿の取引名・取引内容 → 自科目・補助科目(取り込んだ行から)</summary>
    Private Function 取引内容の勘定科目マップの格納値の設定() As SerializableDictionary(Of (String, String), (String, String))
        ' Keys are the (trade name, genre name) pairs of accounting-book rows whose JiKarikashiKbn
        ' is set. True takes the debit account and sub-account, False the credit ones, both stored
        ' as strings. A later row with the same key overwrites an earlier one, so the last row
        ' wins.
        Dim map As New SerializableDictionary(Of (String, String), (String, String))
        For Each row In uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(
            Function(r) r.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value AndAlso Not IsDBNull(r("JiKarikashiKbn")))
            Dim key = (NullReplace.NStr(row.TradeName), NullReplace.NStr(row.GenreName))
            map(key) = If(row.JiKarikashiKbn, (CStr(row.KariKamokuNaibuID), CStr(row.KariHojoNaibuID)), (CStr(row.KashiKamokuNaibuID), CStr(row.KashiHojoNaibuID)))
        Next
        Return map
    End Function

    ''' <summary>帳簿の行に、自科目が借方の行・貸方の行があるか</summary>
    Private Function CalcHandenKegate() As (Boolean, Boolean)
        ' Returns (has an own-debit row, has an own-credit row) over the same accounting-book
        ' rows; with no such rows, both are False.
        Dim rows = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(
            Function(r) r.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value AndAlso Not IsDBNull(r("JiKarikashiKbn"))).ToList()
        Return (rows.Any(Function(r) r.JiKarikashiKbn), rows.Any(Function(r) Not r.JiKarikashiKbn))
    End Function

    ''' <summary>取引内容と科目の対応を名称照合のローカルサービスに登録します(使わない時・失敗は記録のみ)</summary>
    Private Sub SaveNameMatchList(ByVal komonsakiID As String, ByVal torihikisakiMap As SerializableDictionary(Of String, (String, String)),
                                  ByVal yosoShikibetsuMap As SerializableDictionary(Of (String, String), (String, String)))
        ' Nothing is sent when the local server is not in use or the map is null or empty.
        If Not Zai.Fw.UI.ZaiFwUIUtil.LocalServerUse OrElse yosoShikibetsuMap Is Nothing OrElse yosoShikibetsuMap.Count = 0 Then Return
        Try
            Using journal As New ZaiFwFintechDaemonNameMatchJournalDataModel
                journal.KomonsakiID = komonsakiID
                journal.VectorTempPath = _vectorPath
                ' Each pair becomes one detail. The IDs are parsed back with NInt, and Tekiyo is
                ' the trade name and genre joined by a space, with LenTekiyo as its length; for
                ' example, "Shop" and "Food" give "Shop Food" and 9.
                journal.JournalList = yosoShikibetsuMap.Select(Function(p) New ZaiFwFintechDaemonNameMatchJournalDetail With {
                    .JiKamokuID = NullReplace.NInt(p.Value.Item1), .JiHojoID = NullReplace.NInt(p.Value.Item2),
                    .Tekiyo = p.Key.Item1 & " " & p.Key.Item2, .LenTekiyo = (p.Key.Item1 & " " & p.Key.Item2).Length}).ToList()
                fintechUILogic.SetFintechNameMatchJournal(journal)
            End Using
        Catch ex As Exception
            ' Failures are only logged and do not propagate to the caller.
            Logger.Instance.WriteLine(LogLevel.Error, "取引内容の名称照合データ登録時エラー:" & ex.ToString)
        End Try
    End Sub

End Class
