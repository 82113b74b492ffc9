' Runs the background analysis loop of the receipt import form. It takes queued keys one at a time
' from imageAnalysisNumber, looks up their instruction data and list row, and sends each image or
' pre-split PDF part to fintechUILogic.GetAnalysis, merging per-part results into one result. A
' successful result is matched to account mappings and checked for rotation, then stored in
' uclShiwakeInput.AnalysisFeedBackData and turned into input controls. Those controls are built
' through streamDataAction calls marshalled to the UI thread with Invoke or BeginInvoke. The
' shared flag isAnalysisLoopExit is polled between steps so the form can stop the loop, and
' threadAnalysis is cleared when the thread ends.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ft.Data

Partial Public Class frmZaiFtReceiptDataImport
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' 解析処理スレッドメソッド
    ''' </summary>
    Private Sub ImageAnalysisThread()
        ' Instruction data for the file being processed; it is assigned inside the lock and then
        ' read by the Try block, every catch handler, the timing log and the status update after
        ' it.
        Dim imageAnalysisInstructDataOne As ZaiFw2FintechAnalysisInstructData

        ' カルチャの設定
        Thread.CurrentThread.CurrentCulture = New CultureInfo("ja-JP", False)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("ja-JP", False)

        '総実行数を１増やす（処理中のデータも実行数になるため）
        analysFileMaxCount = imageAnalysisInstructData.Values.Sum(Function(s) s.CommandRunningCount) + 1

        '進捗ステータスバー初期化（0 を指定すれば値をクリアできる。）
        Dim progressValue As Integer = 0
        ' progressValue is declared outside the Do loop and raised once per analysed part file, so
        ' the taskbar value counts part files across the whole run, not source files.
        SetTaskbarProgressValue(progressValue)

        '１ファイル処理完了後ループを終了するかチェック
        Do While Not isAnalysisLoopExit
            '解析対象イメージの情報取得＆Fintech解析実行
            If imageAnalysisNumber.Count = 0 Then
                ' An empty queue is the normal way out of the loop; SF11Enabled is called before
                ' leaving, and threadAnalysis is then cleared after the loop.
                SF11Enabled()
                Exit Do
            End If
            '解析のログを出力する判断
            If isAnalysisLogOut Then
                ' Reset followed by Start restarts timing for each file, so the elapsed time
                ' logged near the end of the iteration covers only this file.
                analysisStopWatch.Reset()
                analysisStopWatch.Start()
            End If

            '１ファイルを処理する間、他の処理に割り込まれないようロック（取得・削除）
            Dim filePath As String
            Dim key As String
            ' Reading index 0, looking up its instruction data and removing it happen under one
            ' lock, so the same key cannot be taken twice by code locking the same list; the key
            ' doubles as the image file path.
            SyncLock imageAnalysisNumber
                '処理キーを取得
                key = imageAnalysisNumber(0)

                '解析用パラメータ取得
                imageAnalysisInstructDataOne = imageAnalysisInstructData(key)

                '解析対象ファイル名取得
                filePath = key

                '解析対象データを削除する
                imageAnalysisNumber.RemoveAt(0)
            End SyncLock

            '１ファイルを処理する間、ループを終了する　フラグ取得
            If isAnalysisLoopExit Then
                ' Checking the stop flag right after dequeuing means a stop request drops this
                ' file before any analysis, even though it was already removed from the queue.
                Exit Do
            End If

            '解析結果初期化
            Dim analysisResult As ZaiFwFintechAnalysisResultModel = Nothing
            '解析対象行初期化
            Dim row As Integer = -1
            '解析対象ファイル情報初期化
            Dim requestFileInfo As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow = Nothing

            ' Everything up to End Try handles one file; every exception type is caught below, so
            ' a failure on one file lets the loop continue with the next queued key.
            Try
                '＊＊＊　No.796終了　＊＊＊
                requestFileInfo = analysisListData.C_ZaiSharedImportDataList.FirstOrDefault(Function(r) r.ImageFilePath = filePath)
                '＊＊＊　No.796終了　＊＊＊

                If File.Exists(filePath) Then
                    '表示中行数を解析対象行として設定
                    row = analysisListData.C_ZaiSharedImportDataList.Rows.IndexOf(requestFileInfo)

                    'スレッドで呼び出しているためコントロールの内容を変更する場合はメソッドに設定する
                    '画像処理中表示
                    Me.BeginInvoke(New SetCallback(
                        Sub()
                            ' BeginInvoke queues the display of the processing form on the UI
                            ' thread without waiting, so the worker starts analysing while the
                            ' form is being shown.
                            Me.AnalysisImageForm.Show()
                            Me.Update()
                        End Sub))

                    ' Each entry is one file sent to the analysis service together with the page
                    ' numbers it covers; pageCount and the page offsets used in merging are
                    ' derived from these page lists.
                    Dim MultiImageFile As New List(Of ZaiFwFintechSplitPageData)
                    Dim impageFileList As List(Of String)

                    ' isPdfDivFiles decides whether results are merged: only when pre-split PDF
                    ' parts exist does the loop below add a stream control per part and combine
                    ' the per-part results.
                    Dim isPdfDivFiles As Boolean = False
                    '既に分割ファイルがある場合
                    If imageAnalysisInstructDataOne.PDFSplitFiles IsNot Nothing AndAlso
                        imageAnalysisInstructDataOne.PDFSplitFiles.Count > 0 Then
                        ' The pre-split parts are analysed one by one, while impageFileList keeps
                        ' the full list of page image paths, used later for page counts, the
                        ' missing-page check and the rotation check.
                        MultiImageFile.AddRange(imageAnalysisInstructDataOne.PDFSplitFiles)
                        impageFileList = imageAnalysisInstructDataOne.PDFImagePath
                        isPdfDivFiles = True
                    Else
                        ' Without split parts only the first image path is analysed, marked as
                        ' page 1; the other entries of PDFImagePath still count toward used-page
                        ' totals later.
                        MultiImageFile.Add(New ZaiFwFintechSplitPageData With {.FileName = imageAnalysisInstructDataOne.PDFImagePath(0), .pages = New List(Of Integer)({1})})
                        impageFileList = imageAnalysisInstructDataOne.PDFImagePath
                        isPdfDivFiles = False
                    End If

                    '元がPDFファイルであり、分類が帳簿の場合、未分割ファイルから頁を設定する
                    If Path.GetExtension(imageAnalysisInstructDataOne.ImageFullPath).ToLower = ".pdf" Then
                        ' notsplit_topPage stays 0 unless a listed page image is missing on disk;
                        ' then the text after the last underscore of that file name, converted by
                        ' NullReplace.NInt, is taken, so a missing 'scan_3.png' gives 3. Only the
                        ' first missing file counts because of Exit For.
                        Dim notsplit_topPage As Integer = 0
                        For Each strfile In impageFileList
                            If Not File.Exists(strfile) Then
                                Dim fname() = Path.GetFileNameWithoutExtension(strfile).Split("_"c)
                                notsplit_topPage = NullReplace.NInt(fname(fname.Length - 1))
                                Exit For
                            End If
                        Next
                        ' A non-zero page queues a PdfImageData entry in interruptPDFData holding
                        ' the source PDF path and that page; when every listed image exists
                        ' nothing is queued.
                        If notsplit_topPage <> 0 Then
                            '設定情報をキューに入れる
                            interruptPDFData.Add(New PdfImageData With {
                                                 .Path = imageAnalysisInstructDataOne.ImageFullPath,
                                                 .MinPage = notsplit_topPage
                                                     })
                        End If
                    End If

                    ' ReturnedMergedValue starts as the first part's result and absorbs later
                    ' parts; it stays Nothing for unsplit files, so analysisResult then keeps the
                    ' single call's result.
                    Dim ReturnedMergedValue As ZaiFwFintechAnalysisResultModel = Nothing '戻り値合算用オブジェクト
                    Dim multiImageFileCounter As Integer = 0 '複数イメージファイル処理カウンタ
                    ' rootResultCode stays -1 unless the result is successful and ImageRotateCheck
                    ' runs; whichever value it holds is repeated into UseImage for every used
                    ' page.
                    Dim rootResultCode As Integer = -1
                    For Each imageFileSplitPage In MultiImageFile
                        Dim fileName As String = imageFileSplitPage.FileName

                        '処理中件数を集計する
                        multiImageFileCounter += 1
                        ' The taskbar is updated before each service call, so the bar advances as
                        ' soon as a part starts, not when it finishes.
                        progressValue += 1
                        SetTaskbarProgressValue(progressValue)

                        'ページの数設定
                        Dim pageCount As Integer = 1

                        ' pageCount is 1 with no page list, the whole image count with an empty
                        ' page list, and otherwise the span from lowest to highest page; for pages
                        ' {3, 4, 6} it is 6 - 3 + 1 = 4.
                        If imageFileSplitPage.pages IsNot Nothing Then
                            If imageFileSplitPage.pages.Count = 0 Then
                                pageCount = impageFileList.Count
                            Else
                                pageCount = imageFileSplitPage.pages.Max(Function(pg) pg) - imageFileSplitPage.pages.Min(Function(pg) pg) + 1
                            End If
                        End If

                        '＊＊＊　No.796開始　＊＊＊
                        'Fintech画像解析実行
                        analysisResult = fintechUILogic.GetAnalysis(Me.UserContext, industryType, Path.GetFileName(fileName), pageCount, File.ReadAllBytes(fileName))
                        '＊＊＊　No.796終了　＊＊＊

                        '１ファイルを処理する間、ループを終了する　フラグ取得
                        If isAnalysisLoopExit Then
                            ' Exit Do here leaves both the part loop and the file loop, skipping
                            ' all result handling for this file; the thread goes straight to
                            ' clearing threadAnalysis.
                            Exit Do
                        End If

                        ' 一ファイルで複数の解析がある場合、マージする
                        If isPdfDivFiles Then
                            '分割だったらコントロール追加
                            Me.BeginInvoke(New SetCallback(
                                    Sub()
                                        ' One stream control is added on the UI thread for each
                                        ' split part analysed, before its result is merged.
                                        streamDataAction.Add()
                                    End Sub))

                            ' The first part's result becomes the merge target unchanged; later
                            ' results are merged only when their ReturnCode is '00', so failed
                            ' later parts contribute nothing.
                            If multiImageFileCounter = 1 Then
                                'マージはしない
                                ReturnedMergedValue = analysisResult

                            End If
                            '（戻り値を新たに追記していく)
                            If multiImageFileCounter <> 1 AndAlso analysisResult.ReturnCode = "00" Then
                                'エラー、反転の情報は先頭ページで取得するのでマージはしない
                                If ReturnedMergedValue.ReturnCode <> "00" Then
                                    'エラーの場合1ページ目であってもエラーの情報を格納する
                                    ReturnedMergedValue.ImageType = analysisResult.ImageType
                                    ' When the first part failed but a later part succeeded, the
                                    ' target takes over this part's image type, code and message,
                                    ' so the merged result counts as successful from then on.
                                    ReturnedMergedValue.ReturnCode = analysisResult.ReturnCode
                                    ReturnedMergedValue.ReturnMessage = analysisResult.ReturnMessage
                                End If
                                '・Angle
                                If analysisResult.Angles IsNot Nothing Then
                                    ' Angle keys are page numbers within the part; adding the
                                    ' part's lowest page minus one shifts them, so key 1 of a part
                                    ' whose pages start at 5 is stored as 5.
                                    Dim pageKickValue As Integer = imageFileSplitPage.pages.Min - 1
                                    For Each angle In analysisResult.Angles
                                        ReturnedMergedValue.Angles.Add(angle.Key + pageKickValue, angle.Value)
                                    Next
                                End If
                                '・PassBook（通帳）レスポンス
                                If analysisResult.PassBook IsNot Nothing Then
                                    'PassBook情報がまだない場合作成する
                                    If ReturnedMergedValue.PassBook Is Nothing Then
                                        ' PassBook and its Details list are created on demand
                                        ' because the first part's result may lack them.
                                        ReturnedMergedValue.PassBook = New ZaiFwFintechAnalysisPassBook
                                    End If
                                    If ReturnedMergedValue.PassBook.Details Is Nothing Then
                                        ReturnedMergedValue.PassBook.Details = New List(Of ZaiFwFintechAnalysisPassBookdetail)
                                    End If

                                    Dim prevBookDetailKickValue As Integer = If(ReturnedMergedValue.PassBook.Details.Count = 0, 0, ReturnedMergedValue.PassBook.Details.Item(ReturnedMergedValue.PassBook.Details.Count - 1).DetailNumber)
                                    ' PagesVisit receives the same page offset used for angles,
                                    ' applied to the incoming lines before they are renumbered and
                                    ' appended.
                                    Dim pageKickValue As Integer = imageFileSplitPage.pages.Min - 1
                                    '頁更新
                                    PagesVisit(analysisResult.PassBook.Details, pageKickValue)

                                    ' When the target has no lines yet, or its last DetailNumber
                                    ' is 0, the incoming numbers are kept as they are.
                                    If prevBookDetailKickValue <> 0 Then
                                        For Each lineDetail In analysisResult.PassBook.Details
                                            lineDetail.DetailNumber += prevBookDetailKickValue
                                        Next
                                    End If
                                    ' AddRange appends the part's own detail objects, whose
                                    ' numbers were already adjusted in place above.
                                    ReturnedMergedValue.PassBook.Details.AddRange(analysisResult.PassBook.Details)
                                End If
                                ' ・Credit(領収書)レスポンス
                                If analysisResult.Credit IsNot Nothing Then
                                    'Credit情報がまだない場合作成する
                                    If ReturnedMergedValue.Credit Is Nothing Then
                                        ReturnedMergedValue.Credit = New ZaiFwFintechAnalysisInvoice
                                    End If
                                    If ReturnedMergedValue.Credit.Details Is Nothing Then
                                        ReturnedMergedValue.Credit.Details = New List(Of ZaiFwFintechAnalysisInvoiceDetail)
                                    End If

                                    ' Credit details use the same scheme as passbook lines:
                                    ' numbering continues from the last merged DetailNumber and
                                    ' pages are shifted by the part's lowest page minus one.
                                    Dim prevBookDetailKickValue As Integer = If(ReturnedMergedValue.Credit.Details.Count = 0, 0, ReturnedMergedValue.Credit.Details.Item(ReturnedMergedValue.Credit.Details.Count - 1).DetailNumber)
                                    Dim pageKickValue As Integer = imageFileSplitPage.pages.Min - 1
                                    '頁更新
                                    PagesVisit(analysisResult.Credit.Details, pageKickValue)

                                    If prevBookDetailKickValue <> 0 Then
                                        For Each lineDetail In analysisResult.Credit.Details
                                            lineDetail.DetailNumber += prevBookDetailKickValue
                                        Next
                                    End If
                                    ReturnedMergedValue.Credit.Details.AddRange(analysisResult.Credit.Details)
                                End If
                                ' ・AccountingBook（帳票）レスポンス
                                If analysisResult.AccountingBook IsNot Nothing Then
                                    'AccountingBook情報がまだない場合作成する
                                    If ReturnedMergedValue.AccountingBook Is Nothing Then
                                        ' The page list is only created together with a new
                                        ' AccountingBook; an AccountingBook taken from the first
                                        ' part keeps the list it already holds.
                                        ReturnedMergedValue.AccountingBook = New ZaiFwFintechAnalysisAccountingBook
                                        If ReturnedMergedValue.AccountingBook.AccountingPages Is Nothing Then
                                            ReturnedMergedValue.AccountingBook.AccountingPages = New List(Of ZaiFwFintechAnalysisAccountingBookPage)
                                        End If
                                    End If
                                    Dim prevBookDetailKickIndex As Integer
                                    Dim prevBookDetailKickValue As Integer
                                    ' For accounting books the continuation number is the
                                    ' DetailNumber of the last detail on the last merged page, or
                                    ' 0 when no page has been merged yet.
                                    If ReturnedMergedValue.AccountingBook.AccountingPages.Count = 0 Then
                                        prevBookDetailKickIndex = 0
                                        prevBookDetailKickValue = 0
                                    Else
                                        prevBookDetailKickIndex = ReturnedMergedValue.AccountingBook.AccountingPages.Count - 1
                                        prevBookDetailKickValue = ReturnedMergedValue.AccountingBook.AccountingPages(prevBookDetailKickIndex).Details.Item(ReturnedMergedValue.AccountingBook.AccountingPages(prevBookDetailKickIndex).Details.Count - 1).DetailNumber
                                    End If

                                    ' Only when that number is non-zero are this part's pages
                                    ' passed to PagesVisit and their lines renumbered; otherwise
                                    ' the pages are appended with their own page and line numbers.
                                    If prevBookDetailKickValue <> 0 Then
                                        Dim pageKickValue As Integer = imageFileSplitPage.pages.Min - 1
                                        '頁更新
                                        For Each page In analysisResult.AccountingBook.AccountingPages
                                            PagesVisit(page.Details, pageKickValue)
                                            For Each lineDetail In page.Details
                                                lineDetail.DetailNumber += prevBookDetailKickValue
                                            Next
                                        Next
                                    End If
                                    ' Whole page objects are appended, so each part contributes
                                    ' its own AccountingPages entries rather than lines joined
                                    ' onto earlier pages.
                                    ReturnedMergedValue.AccountingBook.AccountingPages.AddRange(analysisResult.AccountingBook.AccountingPages)
                                End If
                                ' ・Receipt（領収書）
                                If analysisResult.Receipt IsNot Nothing Then
                                    '領収書型の場合ループを抜ける
                                    Exit For
                                End If
                                ' ・Invoice（請求書）レスポンス
                                If analysisResult.Invoice IsNot Nothing Then
                                    '請求書型の場合ループを抜ける
                                    Exit For
                                End If
                            End If
                        End If
                    Next
                    'マージ用オブジェクトを上書き設定
                    If ReturnedMergedValue IsNot Nothing Then
                        ' When a later part returns a receipt or invoice, Exit For stops the part
                        ' loop, so the remaining parts are never analysed and the merged value is
                        ' used as it stands.
                        analysisResult = ReturnedMergedValue
                    End If

                    '20181022 勘定科目自動マッチング機能を追加 Start
                    Dim tradeNameText As String = GetTradeNameFromFileName(Path.GetFileName(filePath))

                    ' Account matching and the rotation check run only for a '00' result; on
                    ' failure rootResultCode stays -1.
                    If analysisResult.ReturnCode = "00" Then
                        ' Automatic account matching applies only to image type '5' (accounting
                        ' book) results that have at least one page.
                        If analysisResult.ImageType = "5" AndAlso
                           analysisResult.AccountingBook IsNot Nothing AndAlso
                           analysisResult.AccountingBook.AccountingPages IsNot Nothing AndAlso
                           analysisResult.AccountingBook.AccountingPages.Count <> 0 Then

                            Dim kamokuText As String = String.Empty
                            Dim hojoText As String = String.Empty
                            Dim isJiFileNameSearch As Boolean = False
                            ' A trade name from the file name overrides book names read from the
                            ' image: 'Cash_Petty' gives subject 'Cash' and sub-account 'Petty',
                            ' while a name with no underscore or several underscores is used whole
                            ' as the subject.
                            If tradeNameText.Trim <> String.Empty Then

                                Dim jiFileNameArray = tradeNameText.Split("_"c)
                                If jiFileNameArray.Length = 2 Then
                                    kamokuText = jiFileNameArray(0)
                                    hojoText = jiFileNameArray(1)
                                Else
                                    kamokuText = tradeNameText
                                End If
                                isJiFileNameSearch = True
                            End If

                            ' Each page is matched on its own; without a file-name trade name, a
                            ' page with a non-blank BookName supplies its own texts, and a page
                            ' with a blank BookName reuses the previous page's texts.
                            For Each accountingpageCols In analysisResult.AccountingBook.AccountingPages

                                Dim searchText As String = GetStringItemValue(accountingpageCols.BookName)
                                If Not isJiFileNameSearch AndAlso searchText.Trim() <> String.Empty Then
                                    kamokuText = searchText
                                    hojoText = GetStringItemValue(accountingpageCols.BookAssistanceName)
                                End If

                                Dim setJikamokumapping As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = GetJiKamokuMappingRow(kamokuText, hojoText,
                                                                                                                                          RemakeContentsText(kamokuText, Space(1), 120),
                                                                                                                                          Nothing,
                                                                                                                                          ZaiFwConst.SharedImport.DataClass.AccountingBook.Value,
                                                                                                                                          Space(1))

                                ' With no match, the fallback is the first mapping row whose
                                ' external subject and sub-account names are both empty, and only
                                ' when its internal subject ID is non-zero.
                                If setJikamokumapping Is Nothing Then
                                    Dim qMappField = receiptImportData.FintechMappingReceiptData.M_ZaiSharedImportMapping.FirstOrDefault(
                                                         Function(q_MappField) (q_MappField.KamokuGaibuName = "") AndAlso
                                                                               (q_MappField.HojoGaibuName = ""))

                                    If qMappField IsNot Nothing AndAlso qMappField.KamokuNaibuID <> 0 Then
                                        setJikamokumapping = qMappField
                                    End If
                                End If
                                ' A page that already has a subject ID, or has no mapping, gets
                                ' JiMappingRenban -1. Otherwise it takes the mapping's subject,
                                ' its sub-account or -1 when that is null, and its Renban. The
                                ' sub-account search text is kept only when the sub-account ID is
                                ' -1.
                                If accountingpageCols.ChoboKamokuID = 0 AndAlso
                                   setJikamokumapping IsNot Nothing Then
                                    accountingpageCols.ChoboKamokuID = setJikamokumapping.KamokuNaibuID
                                    accountingpageCols.ChoboHojoID = If(setJikamokumapping.IsHojoNaibuIDNull, -1, setJikamokumapping.HojoNaibuID)
                                    accountingpageCols.SearchChoboHojoName = If(accountingpageCols.ChoboHojoID = -1, hojoText, String.Empty)
                                    accountingpageCols.JiMappingRenban = setJikamokumapping.Renban
                                Else
                                    accountingpageCols.JiMappingRenban = -1
                                End If

                            Next

                        End If

                        ' ImageRotateCheck's return value becomes rootResultCode, which later
                        ' fills UseImage for this file's pages.
                        rootResultCode = ImageRotateCheck(analysisResult, impageFileList, imageAnalysisInstructDataOne)
                    End If
                    '20181022 勘定科目自動マッチング機能を追加 End

                    '１ファイルを処理する間、ループを終了する　フラグ取得
                    If isAnalysisLoopExit Then
                        ' A stop request during matching discards this result before it is stored
                        ' in the feedback data.
                        Exit Do
                    End If

                    '結果情報を保持する（フォーム情報で再解析できるように）
                    uclShiwakeInput.AnalysisFeedBackData.Add(imageAnalysisInstructDataOne.ImageHashText, analysisResult)

                    '２種類の方を種別ごとに生成する
                    Dim headderdate As String = String.Empty
                    ' This check sits after the feedback data was stored, so a stop here keeps the
                    ' stored result but builds no controls.
                    If isAnalysisLoopExit Then
                        Exit Do
                    End If

                    '解析結果が正常
                    If analysisResult.ReturnCode = "00" Then
                        '＊＊＊　No.796開始　＊＊＊
                        If requestFileInfo Is Nothing Then
                            ' Without a list row, a successful result skips control creation,
                            ' SetAnalysisResult and SetDataListEnable; only the garbage
                            ' collection, the timing log and the status update after End Try still
                            ' run.
                            Exit Try
                        End If

                        ' The image type picks which control streamDataAction builds and how many
                        ' UseImage entries the file gets. Receipts, invoices and other types get
                        ' one entry; credit statements, passbooks and accounting books get one per
                        ' used page.
                        Select Case analysisResult.ImageType
                            Case "1"  '*** 領収書の場合
                                ' The receipt date, when present, becomes the header date applied
                                ' after the Select block.
                                If analysisResult.Receipt.ReceiptDate IsNot Nothing Then
                                    headderdate = GetStringItemValue(analysisResult.Receipt.ReceiptDate)
                                End If

                                Dim storeName As String = GetStringItemValue(analysisResult.Receipt.StoreName)
                                Dim storeTel As String = GetStringItemValue(analysisResult.Receipt.Tel)

                                'イベント設定
                                Me.Invoke(New SetCallback(
                                    Sub()
                                        ' Invoke, unlike the BeginInvoke calls above, waits until
                                        ' the UI thread has built the control before the worker
                                        ' sets UseImage and moves on.
                                        streamDataAction.CreateReceiptControl(multiImageFileCounter, analysisResult, imageAnalysisInstructDataOne, storeName, storeTel)
                                    End Sub))

                                '＊＊＊　No.796開始　＊＊＊
                                '使用する画像ABC
                                imageAnalysisInstructDataOne.UseImage = Enumerable.Repeat(rootResultCode, 1).ToList
                                '＊＊＊　No.796終了　＊＊＊

                            Case "2"  '*** 請求書の場合
                                If analysisResult.Invoice.ReceiptDate IsNot Nothing Then
                                    headderdate = GetStringItemValue(analysisResult.Invoice.ReceiptDate)
                                End If

                                Dim storeName As String = GetStringItemValue(analysisResult.Invoice.StoreName)
                                Dim storeTel As String = GetStringItemValue(analysisResult.Invoice.Tel)

                                'イベント設定
                                Me.Invoke(New SetCallback(
                                    Sub()
                                        streamDataAction.CreateInvoiceControl(multiImageFileCounter, analysisResult, imageAnalysisInstructDataOne, storeName, storeTel)
                                    End Sub))
                                '＊＊＊　No.796開始　＊＊＊
                                '使用する画像ABC
                                imageAnalysisInstructDataOne.UseImage = Enumerable.Repeat(rootResultCode, 1).ToList
                                '＊＊＊　No.796終了　＊＊＊
                            Case "3"  '*** クレジットカード明細書の場合

                                If analysisResult.Credit.ReceiptDate IsNot Nothing Then
                                    headderdate = GetStringItemValue(analysisResult.Credit.ReceiptDate)
                                End If

                                Me.Invoke(New SetCallback(AddressOf streamDataAction.CreateCreditCardControlSeizo))
                                '＊＊＊　No.796開始　＊＊＊
                                Dim cntUsedPages As Integer = 1
                                If analysisResult.Credit.Details.Any Then
                                    ' Used pages are the larger of the image count and the highest
                                    ' DetailNumber among lines holding data; with 3 images and a
                                    ' last data line numbered 5, UseImage gets 5 entries.
                                    cntUsedPages = Math.Max(impageFileList.Count, analysisResult.Credit.Details.Where(Function(l) l.DetailData.Count <> 0).Max(Function(l) l.DetailNumber))
                                End If

                                '使用する画像ABC
                                imageAnalysisInstructDataOne.UseImage = Enumerable.Repeat(rootResultCode, cntUsedPages).ToList
                                '＊＊＊　No.796終了　＊＊＊
                            Case "4"  '*** 通帳の場合

                                If analysisResult.PassBook.Details IsNot Nothing AndAlso
                                   analysisResult.PassBook.Details.Count > 0 Then
                                    ' The header date is the DetailDate of the first passbook line
                                    ' whose analysis data carries a date.
                                    Dim firstLine = analysisResult.PassBook.Details.FirstOrDefault(
                                                        Function(l) l.AnalysisLineData IsNot Nothing AndAlso
                                                                    l.AnalysisLineData.Date IsNot Nothing)
                                    If firstLine IsNot Nothing Then
                                        headderdate = firstLine.DetailDate
                                    End If
                                End If
                                Dim bookNameText As String = String.Empty
                                ' Without a file-name trade name, the book name is built from bank
                                ' name, deposit type, masked account number and holder, joined by
                                ' single spaces and skipping blank parts.
                                If tradeNameText.Trim = String.Empty Then
                                    If analysisResult.PassBook.BankName IsNot Nothing OrElse
                                       analysisResult.PassBook.DepositType IsNot Nothing OrElse
                                       analysisResult.PassBook.AccountNumber IsNot Nothing OrElse
                                       analysisResult.PassBook.AccountHolder IsNot Nothing Then

                                        Dim bookNameList = New List(Of String)
                                        Dim bookTextItem As String
                                        bookTextItem = GetStringItemValue(analysisResult.PassBook.BankName).Trim
                                        If bookTextItem <> String.Empty Then
                                            bookNameList.Add(bookTextItem)
                                        End If
                                        bookTextItem = GetStringItemValue(analysisResult.PassBook.DepositType)
                                        ' Deposit types '1' and '2' are written as 普通 and 当座; any
                                        ' other value adds nothing.
                                        If bookTextItem = "1" Then
                                            bookNameList.Add("普通")
                                        ElseIf bookTextItem = "2" Then
                                            bookNameList.Add("当座")
                                        End If
                                        bookTextItem = GetStringItemValue(analysisResult.PassBook.AccountNumber).Trim
                                        If GetStringItemValue(analysisResult.PassBook.AccountNumber).Trim <> String.Empty Then
                                            ' The account number keeps its last four characters
                                            ' and the rest become asterisks, so '1234567' is shown
                                            ' as '***4567'.
                                            bookNameList.Add(New String("*"c, Len(bookTextItem) - 4) & Jalnorex.Ixvorio.Framework.Library.Strings.Right(bookTextItem, 4))
                                        End If
                                        bookTextItem = GetStringItemValue(analysisResult.PassBook.AccountHolder).Trim
                                        If bookTextItem <> String.Empty Then
                                            bookNameList.Add(bookTextItem)
                                        End If
                                        If bookNameList.Count <> 0 Then
                                            bookNameText = String.Join(Space(1), bookNameList.ToArray)
                                        End If
                                    End If
                                Else
                                    bookNameText = tradeNameText
                                End If

                                'イベント設定
                                Me.Invoke(New SetCallback(
                                    Sub()
                                        streamDataAction.CreatePassbookControl(analysisResult, bookNameText)
                                    End Sub))

                                '＊＊＊　No.796開始　＊＊＊
                                Dim cntUsedPages As Integer = 1
                                If analysisResult.PassBook.Details.Any Then
                                    ' BankDateOrder gets one False per used page, so its length
                                    ' matches UseImage.
                                    cntUsedPages = Math.Max(impageFileList.Count, analysisResult.PassBook.Details.Where(Function(l) l.DetailData.Count <> 0).Max(Function(l) l.DetailNumber))
                                End If
                                '使用する画像ABC
                                imageAnalysisInstructDataOne.UseImage = Enumerable.Repeat(rootResultCode, cntUsedPages).ToList
                                '昇順降順
                                imageAnalysisInstructDataOne.BankDateOrder = Enumerable.Repeat(False, cntUsedPages).ToList
                                '＊＊＊　No.796終了　＊＊＊
                            Case "5"  '*** 帳票の場合

                                If analysisResult.AccountingBook.AccountingPages IsNot Nothing AndAlso
                                   analysisResult.AccountingBook.AccountingPages.Count > 0 Then
                                    ' SelectMany walks the details of all pages in order, so the
                                    ' first dated line may come from a later page.
                                    Dim firstLine = analysisResult.AccountingBook.AccountingPages.SelectMany(Function(p) p.Details).FirstOrDefault(
                                                        Function(l) l.AnalysisLineData IsNot Nothing AndAlso
                                                                    l.AnalysisLineData.Date IsNot Nothing)
                                    If firstLine IsNot Nothing Then
                                        headderdate = firstLine.DetailDate
                                    End If
                                End If

                                Dim bookNameText As String = String.Empty
                                If tradeNameText.Trim = String.Empty Then
                                    If analysisResult.AccountingBook.AccountingPages IsNot Nothing AndAlso
                                       analysisResult.AccountingBook.AccountingPages.Count > 0 Then
                                        ' Only the first page's BookName and BookAssistanceName
                                        ' form the book name, and nothing is built when that
                                        ' BookName is blank.
                                        Dim bookName = GetStringItemValue(analysisResult.AccountingBook.AccountingPages(0).BookName)
                                        If bookName.Trim() <> String.Empty Then
                                            Dim bookNameList = New List(Of String)
                                            bookNameList.Add(bookName)

                                            Dim bookAssistanceName = GetStringItemValue(analysisResult.AccountingBook.AccountingPages(0).BookAssistanceName)
                                            If bookAssistanceName.Trim() <> String.Empty Then
                                                bookNameList.Add(bookAssistanceName)
                                            End If
                                            If bookNameList.Count <> 0 Then
                                                bookNameText = String.Join(Space(1), bookNameList.ToArray)
                                            End If
                                        End If
                                    End If

                                Else
                                    bookNameText = tradeNameText
                                End If

                                'イベント設定
                                Me.Invoke(New SetCallback(
                                    Sub()
                                        streamDataAction.CreateAccountingBookControl(analysisResult, bookNameText)
                                    End Sub))

                                '＊＊＊　No.796開始　＊＊＊
                                Dim cntUsedPages As Integer = 1
                                If analysisResult.AccountingBook.AccountingPages.Any Then
                                    ' For accounting books the used-page count is the larger of
                                    ' the image count and the number of merged AccountingPages; 2
                                    ' images and 3 pages give 3.
                                    cntUsedPages = Math.Max(impageFileList.Count, analysisResult.AccountingBook.AccountingPages.Count)
                                End If
                                '使用する画像ABC
                                imageAnalysisInstructDataOne.UseImage = Enumerable.Repeat(rootResultCode, cntUsedPages).ToList
                                '昇順降順
                                imageAnalysisInstructDataOne.BankDateOrder = Enumerable.Repeat(False, cntUsedPages).ToList
                                '＊＊＊　No.796終了　＊＊＊
                            Case Else '*** それ以外（照会結果でなし）の場合

                                'イベント設定
                                Me.Invoke(New SetCallback(
                                    Sub()
                                        ' Other image types still get a control built from the
                                        ' part counter and the result, with a single UseImage
                                        ' entry.
                                        streamDataAction.CreateOtherControl(multiImageFileCounter, analysisResult)
                                    End Sub))

                                '＊＊＊　No.796開始　＊＊＊
                                '使用する画像ABC
                                imageAnalysisInstructDataOne.UseImage = Enumerable.Repeat(rootResultCode, 1).ToList
                                '＊＊＊　No.796終了　＊＊＊
                        End Select
                        ' The header date is converted with GetDate; Date.MinValue is treated as
                        ' no valid date, otherwise the Japanese era text from dateUtil is set
                        ' along with it.
                        If headderdate <> String.Empty Then
                            Dim headderDateValue As Date = GetDate(headderdate)
                            If headderDateValue <> Date.MinValue Then
                                Dim japaneseEraText = dateUtil.ToJapaneseEra(headderDateValue)

                                Me.Invoke(New SetCallback(
                                    Sub()
                                        streamDataAction.SetControlValue(headderDateValue, japaneseEraText)
                                    End Sub))
                            End If

                        End If

                        '結果をシェア項目に設定する
                        SetAnalysisResult(imageAnalysisInstructDataOne, analysisResult,
                                          imageAnalysisInstructDataOne.isSeizo, False)

                        'コピー開始処理用メソッド
                        SetDataListEnable(row)

                    Else
                        ' A non-'00' result is logged with the file path and the service's
                        ' message, using format index 0 as the line break between them.
                        Logger.Instance.WriteLine(LogLevel.Warning, String.Format("Fintech画像解析エラーログ：{1}{0}{2}", vbCrLf, filePath, analysisResult.ReturnMessage))

                        If requestFileInfo IsNot Nothing Then
                            ' The N/A status is shown only when a list row exists;
                            ' SetAnalysisResult and SetDataListEnable run either way, with True as
                            ' the last argument instead of False as on success.
                            Me.Invoke(New SetCallback(AddressOf streamDataAction.SetAnalysisResultNA))
                            imageAnalysisInstructDataOne.UseImage = Enumerable.Repeat(rootResultCode, 1).ToList
                        End If

                        '結果をシェア項目に設定する
                        SetAnalysisResult(imageAnalysisInstructDataOne, analysisResult,
                                          imageAnalysisInstructDataOne.isSeizo, True)

                        'コピー開始処理用メソッド
                        SetDataListEnable(row)
                    End If
                Else
                    '画像ファイルが存在しない場合
                    If Not isAllAnalys Then
                        ' Outside bulk analysis a missing file is shown in a message, during bulk
                        ' analysis it is only logged; analysisResult is still Nothing on this
                        ' path, so the logged message part is empty.
                        ShowExceptionMessage(String.Format("画像ファイルが存在しません。[{0}]", Path.GetFileName(filePath)), Nothing)
                    Else
                        Logger.Instance.WriteLine(LogLevel.Warning, String.Format("Fintech画像解析エラーログ：{1}{2}{0}{3}", vbCrLf, "画像ファイルが存在しません。", filePath, If(analysisResult IsNot Nothing, analysisResult.ReturnMessage, String.Empty)))
                    End If

                    If requestFileInfo IsNot Nothing Then
                        ' This path calls neither SetAnalysisResult nor SetDataListEnable, unlike
                        ' the failure and exception paths.
                        Me.Invoke(New SetCallback(AddressOf streamDataAction.SetAnalysisResultFileNotFound))
                    End If
                End If

            Catch ex As WebException
                ' Web errors split into timeouts and other failures; each sets its own row status
                ' and, outside bulk analysis, shows its own message.
                If ex.Status = WebExceptionStatus.Timeout Then
                    '該当の行が非表示なら非表示解除

                    If requestFileInfo IsNot Nothing Then
                        Me.Invoke(New SetCallback(AddressOf streamDataAction.SetAnalysisResultTimeOutError))
                    End If

                    If Not isAllAnalys Then
                        ShowExceptionMessage("インターネット接続がタイムアウトしました。" & vbCrLf & "画像イメージのサイズが大きすぎる、回線速度が低下、又はその両方が考えられます。", ex)
                    Else
                        Logger.Instance.WriteLine(LogLevel.Warning, String.Format("Fintech画像解析エラーログ：{1}{2}{0}{3}", vbCrLf, "インターネット接続がタイムアウト。", filePath, If(analysisResult IsNot Nothing, analysisResult.ReturnMessage, String.Empty)))
                    End If
                Else
                    '該当の行が非表示なら非表示解除

                    If requestFileInfo IsNot Nothing Then
                        Me.Invoke(New SetCallback(AddressOf streamDataAction.SetAnalysisResultNetError))
                    End If

                    If Not isAllAnalys Then
                        ShowExceptionMessage("インターネットに接続できませんでした。" & vbCrLf & "インターネット設定を確認した後に再度おこなってください。", ex)
                    Else
                        Logger.Instance.WriteLine(LogLevel.Warning, String.Format("Fintech画像解析エラーログ：{1}{2}{0}{3}", vbCrLf, "インターネット接続不可。", filePath, If(analysisResult IsNot Nothing, analysisResult.ReturnMessage, String.Empty)))
                    End If
                End If
                ' After any web error UseImage is a single -1, and analysisResult, which may be
                ' Nothing or an earlier part's result, is passed to SetAnalysisResult with True as
                ' the last argument.
                imageAnalysisInstructDataOne.UseImage = Enumerable.Repeat(-1, 1).ToList
                '結果をシェア項目に設定する
                SetAnalysisResult(imageAnalysisInstructDataOne, analysisResult,
                                  imageAnalysisInstructDataOne.isSeizo, True)

                'コピー用メソッド
                SetDataListEnable(row)

            Catch ex As ObjectDisposedException
                ' This handler makes no UI calls and records no result; the file is dropped with
                ' at most a warning when logging is on.
                If isAnalysisLogOut Then
                    Logger.Instance.WriteLine(LogLevel.Warning, "破棄されたオブジェクトへのアクセス(解析中に画面終了)")
                End If
            Catch ex As Exception

                ' Unlike the web errors, any other exception shows a message even during bulk
                ' analysis, then marks the row NG and passes the result with True as the last
                ' argument.
                ShowExceptionMessage("画像解析中に例外が発生しました。", ex)

                '該当の行が非表示なら非表示解除

                If requestFileInfo IsNot Nothing Then
                    Me.Invoke(New SetCallback(AddressOf streamDataAction.SetAnalysisResultNG))
                End If
                imageAnalysisInstructDataOne.UseImage = Enumerable.Repeat(-1, 1).ToList
                '結果をシェア項目に設定する
                SetAnalysisResult(imageAnalysisInstructDataOne, analysisResult,
                                  imageAnalysisInstructDataOne.isSeizo, True)

                'コピー用メソッド
                SetDataListEnable(row)
            End Try

            ' A full garbage collection is forced after every file, whatever the outcome.
            GC.Collect()

            If isAnalysisLogOut Then
                ' The logged time runs from the stopwatch restart before dequeuing to the end of
                ' this file's handling.
                Logger.Instance.WriteLine(LogLevel.Info, "画像解析時間：{0} - {1}", analysisStopWatch.Elapsed, imageAnalysisInstructDataOne.ImageFullPath)
            End If

            '＊＊＊　No.796開始　＊＊＊
            ' 一括解析中は更新をおこなわない
            If Not isAllAnalys Then

                ' This file's row and instruction data are held in new locals for the later
                ' UI-thread lambda, since imageAnalysisInstructDataOne is reassigned for the next
                ' file.
                Dim targetRow As Integer = row
                Dim targetData As ZaiFw2FintechAnalysisInstructData = imageAnalysisInstructDataOne

                Me.BeginInvoke(New SetCallback(
                   Sub()
                       Dim ctlType As Integer = -1
                       ' UpdateStatusControl's return value is stored as the image type and also
                       ' written, converted through ZaiFw2Const.SharedImport.ImageType, to the
                       ' list row found by ImageListID.
                       targetData.ImageType = streamDataAction.UpdateStatusControl(targetRow, ctlType)
                       '台帳側の入力タイプ更新
                       analysisListData.C_ZaiSharedImportDataList.GetRowByC_ZaiSharedImportDataListID(targetData.ImageListID).ImageType = CType(targetData.ImageType, ZaiFw2Const.SharedImport.ImageType).I
                   End Sub))

            End If

        Loop
        '＊＊＊　No.796終了　＊＊＊
        '非同期処理変数を未処理解除
        threadAnalysis = Nothing

    End Sub

End Class
