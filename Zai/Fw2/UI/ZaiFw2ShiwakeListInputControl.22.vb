' Converts the rows of one import unit into journal entries and saves them with a single gateway
' insert. In receipt-import and smart modes it first registers the source image with the Fintech
' service and keeps the returned image key, which is later stored on extension rows. It then walks
' the rows flagged for import. Each row yields either a reversing deletion entry or a main entry,
' plus an optional separate tax entry, with history, sticky-note and extension rows as needed.
' Mode-specific feedback to the service follows, and any non-"00" reply from the service returns
' before the insert, so nothing is saved. The counts and the earliest slip date reach the caller
' through the result and the ByRef date.
Imports System.Drawing.Imaging
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports System.IO

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region " 仕訳書込処理 "

    ''' <summary>
    ''' 仕訳情報の書込を行う
    ''' </summary>
    ''' <param name="imageHash">画像Hash</param>
    ''' <param name="uniqueKey">ユニークキー</param>
    Private Function WriteShiwakeMeisai(ByVal rows() As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, ByVal imageHash() As Byte, ByVal uniqueKey As String, ByRef shiwakeToCreateData As ZaiFw2ShwaikeListInputControlShiwakeToCreateData, ByRef minDenpyoDate As Date) As shiwakeWriteResultInfo
        Dim writerResultInfo As New shiwakeWriteResultInfo
        writerResultInfo.ShiwakeCount = 0
        writerResultInfo.BunriCount = 0
        writerResultInfo.ErrorCount = 0
        writerResultInfo.DeleteCount = 0
        ' IsError starts True so that every early return below reports failure; only the gateway
        ' insert at the end overwrites it.
        writerResultInfo.IsError = True

        Dim denpyoNumber As Integer = 0
        ' Holds -1 before the first row, so the first row's UniqueKeyNumber normally differs and
        ' the slip number is reset.
        Dim oldUniqkeKeyNumber As Integer = -1
        Dim oldUniqueKey As String = String.Empty
        ' Local serial numbers for brand-new entries count up from 1. Entries that overwrite an
        ' existing extension row use that row's SerialNumber negated instead.
        Dim serialNumber As Integer = 0
        Dim shiwakeCount As Integer = 0
        Dim BunriCount As Integer = 0
        Dim ErrorCount As Integer = 0
        Dim DeleteCount As Integer = 0

        ' 自動振分用の保存にて使用する
        Dim WriteImportShiwakeRowsAutoMappingYoso As New Dictionary(Of Integer, CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' Collects auto-analysis rows for FeedBackSmartStorege, keyed by each row's
        ' UniqueKeyNumber and UniqueKeySubNumber pair.
        Dim WriteImportShiwakeRowsAutoAnalysis As New Dictionary(Of feedBackKeyForStorageData, CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)

        ' Stays Nothing in modes that do not upload an image, and is passed as Nothing to
        ' MakeInsertShiwakeEx and the feedback calls.
        Dim fintechImageKey As String = Nothing
        Dim isImportFintechPageNo As Boolean = False
        Dim sreq As ZaiFw2FintechAnalysisInstructData = Nothing
        Dim shiwakeEx As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = Nothing

        ' Image registration happens before any rows are built, because its key is stamped onto
        ' every extension row written below.
        If Me.m_Mode = ModeType.ReceiptImportMode Then
            Dim imageDataList As New Dictionary(Of Integer, Byte())
            Dim imagePathList As New List(Of String)
            Dim sharedImportData As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow = Me.SharedImportDataList.C_ZaiSharedImportDataList.FindByUniqueKey(uniqueKey)
            If Me.ImageAnalysisInstructData.ContainsKey(sharedImportData.ImageFilePath) Then
                sreq = Me.ImageAnalysisInstructData(sharedImportData.ImageFilePath)
                If sreq IsNot Nothing Then
                    ' Math.Max gives at least one pass, so a source with no PDF page paths is
                    ' still treated as one page.
                    Dim pageCount As Integer = Math.Max(1, sreq.PDFImagePath.Count)
                    For pageNo As Integer = 1 To pageCount
                        ' AndAlso binds tighter than OrElse. A page uses its cut image when its
                        ' own UseImage entry is 0, or when UseImage is shorter than the page
                        ' count, entry 0 is 0 and a cut image exists for that page. Otherwise it
                        ' uses the PDF page. Example: UseImage {0}, two PDF pages, one cut image
                        ' gives page 1 the cut image and page 2 the PDF page.
                        If sreq.UseImage.Count >= pageNo AndAlso sreq.UseImage(pageNo - 1) = 0 OrElse
                            sreq.UseImage.Count < pageNo AndAlso sreq.UseImage(0) = 0 AndAlso sreq.CutImagePath.Count >= pageNo Then
                            imagePathList.Add(sreq.CutImagePath(pageNo - 1))
                        Else
                            imagePathList.Add(sreq.PDFImagePath(pageNo - 1))
                        End If
                    Next
                End If
            End If

            Dim imageNo As Integer = 0
            For Each imagePath As String In imagePathList
                imageNo += 1
                ' Each page is re-encoded to JPEG in memory. The dictionary is keyed by 1-based
                ' page number in the same order as imagePathList.
                Using pageImage As Image = ZaiFwUIUtil.GetExifInfoReflectionImage(imagePath)
                    Using imageStream As New MemoryStream
                        Dim saveFormat As ImageFormat = ImageFormat.Jpeg
                        pageImage.Save(imageStream, saveFormat)
                        imageDataList.Add(imageNo, imageStream.ToArray())
                    End Using
                End Using
            Next

            ' The first row's FileName and DenpyoDate label the whole upload. "00" is treated as
            ' success, and any other code aborts with the service's message.
            Dim addImageResult As ZaiFwFintechAnalysisAddImageResultModel = Me.fintechUILogic.AddImage(Me.UserContext, rows(0).FileName, rows(0).DenpyoDate, imageDataList)
            If addImageResult.ReturnCode = "00" Then
                fintechImageKey = addImageResult.ImageKey
            Else
                writerResultInfo.ErrorCount = 1
                writerResultInfo.ErrorMessage = addImageResult.ReturnMessage
                Return writerResultInfo
            End If
        '' 3.11.4.7 スマート証憑FintechAI保管 Add Start
        ElseIf Me.m_Mode = ModeType.SmartStorageMode OrElse Me.m_Mode = ModeType.SmartSeikyuKanriMode Then
            ' The smart-mode upload needs a non-empty uniqueKey, a matching shared import row and
            ' a non-blank ImageKey. If any is missing, writing goes on with no image key.
            If Not uniqueKey = String.Empty Then
                Dim C_ZaiSharedImportDataListData As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow = Me.SharedImportDataList.C_ZaiSharedImportDataList.FindByUniqueKey(uniqueKey)
                If C_ZaiSharedImportDataListData IsNot Nothing Then
                    If Not C_ZaiSharedImportDataListData.ImageKey.Trim = String.Empty Then
                        ' UseImage 1 sends 0 as the last argument and every other value sends 1.
                        Dim ZaiFwFintechAnalysisResult As ZaiFwSharedImportResultAccountingAddImagesModel = Me.fintechUILogic.AddSmartImage(Me.UserContext, Me.SharedImportServiceType.Value, Me.SharedImportGroupModel, rows(0).DenpyoDate, C_ZaiSharedImportDataListData.FileName, C_ZaiSharedImportDataListData.ImageKey, If(C_ZaiSharedImportDataListData.UseImage = 1, 0, 1))
                        If ZaiFwFintechAnalysisResult.ReturnCode = "00" Then
                            fintechImageKey = ZaiFwFintechAnalysisResult.FintechImageKey
                            ' The page-number flag is set only when UseImage is not -1 and the
                            ' service did not report a cut image.
                            If Not C_ZaiSharedImportDataListData.UseImage = -1 AndAlso Not ZaiFwFintechAnalysisResult.IsCutImage Then
                                isImportFintechPageNo = True
                            End If
                        Else
                            writerResultInfo.ErrorCount = 1
                            writerResultInfo.ErrorMessage = ZaiFwFintechAnalysisResult.ReturnMessage
                            Return writerResultInfo
                        End If
                    End If
                End If
            End If
            '' 3.11.4.7 スマート証憑FintechAI保管 Add End
        End If

        ' All deletion, main, tax, history, sticky-note and extension rows collect in these four
        ' sets and reach the database together through one ShiwakeDataInsert call.
        Dim ShiwakeDataList As New ZaiFw2ShiwakeListInputWriteData
        ShiwakeDataList.ShiwakeDenpyoData = New ZaiShiwakeDenpyoData
        ShiwakeDataList.FusenData = New ZaiFusenData
        ShiwakeDataList.HistoryData = New ZaiHistoryData
        ShiwakeDataList.ShiwakeExtensionData = New ZaiShiwakeDenpyoExtensionData

        ' One timestamp is taken here, so every AddSharedAutoMapping call in this write gets the
        ' same update date.
        Dim updateDate As Date = Now

        For Each shiwake In rows
            ' Rows with ImportFlg False are skipped entirely and add to no count or dictionary.
            If shiwake.ImportFlg Then

                Dim shiwakeDenpyoData As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = Nothing
                If Me.m_Mode = ModeType.SmartStorageMode OrElse Me.m_Mode = ModeType.BillOneMode OrElse Me.m_Mode = ModeType.SmartSeikyuKanriMode Then
                    ' In these modes a row already written before is recognised by matching
                    ' ReceiptKamokuInferenceData against the control's existing extension data. A
                    ' match makes the row overwrite that entry instead of getting a new serial.
                    shiwakeDenpyoData = ShiwakeExtensionData.M_ZaiShiwakeDenpyoExtension.FirstOrDefault(Function(x) x.ReceiptKamokuInferenceData = shiwake.ReceiptKamokuInferenceData)
                End If

                ' In SmartSeikyuKanriMode, StaticStatus 6 produces only a reversing deletion
                ' entry. That happens only when the previously imported entry exists and is not
                ' yet deleted; otherwise the row writes nothing.
                If Me.m_Mode = ModeType.SmartSeikyuKanriMode AndAlso shiwake.StaticStatus = 6 Then
                    If shiwakeDenpyoData IsNot Nothing Then
                        Dim v_ZaiShiwakeDenpyoData As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = SharedImportImportedShiwakeDenpyo.V_ZaiShiwakeDenpyo.FirstOrDefault(Function(x) x.SerialNumber = shiwakeDenpyoData.SerialNumber)
                        If v_ZaiShiwakeDenpyoData IsNot Nothing AndAlso Not v_ZaiShiwakeDenpyoData.DeleteKbn Then
                            '削除仕訳作成
                            Dim writeShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = ShiwakeDataList.ShiwakeDenpyoData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
                            ' Copies by column name, so every column of M_ZaiShiwakeDenpyo must
                            ' also exist on the V_ZaiShiwakeDenpyo view row.
                            For Each col As DataColumn In writeShiwake.Table.Columns
                                writeShiwake(col.ColumnName) = v_ZaiShiwakeDenpyoData(col.ColumnName)
                            Next
                            ' The serial is negated, like other references to existing entries.
                            ' Example: an imported entry with serial 15 becomes -15 with DeleteKbn
                            ' True.
                            writeShiwake.SerialNumber *= -1
                            writeShiwake.DeleteKbn = True
                            ShiwakeDataList.ShiwakeDenpyoData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(writeShiwake)
                            DeleteCount += 1
                            Dim history As ZaiHistoryData.M_ZaiHistoryRow = MakeInsertHistory(ShiwakeDataList.HistoryData, writeShiwake, False)
                            ShiwakeDataList.HistoryData.M_ZaiHistory.AddM_ZaiHistoryRow(history)
                            ' minDenpyoDate is ByRef, so the caller's starting value is only ever
                            ' lowered here and at the end of the main path.
                            If minDenpyoDate > writeShiwake.DenpyoDate Then
                                minDenpyoDate = writeShiwake.DenpyoDate
                            End If
                        End If
                    End If
                Else
                    Dim newShiwake As Boolean = False
                    Dim shiwakeNumber As Integer
                    If shiwakeDenpyoData Is Nothing Then
                        serialNumber += 1
                        shiwakeNumber = serialNumber

                    Else
                        ' The existing entry's serial is negated, and newShiwake (True here) is
                        ' passed to MakeInsertHistory for both the main and the tax entry.
                        shiwakeNumber = shiwakeDenpyoData.SerialNumber * -1
                        newShiwake = True
                    End If

                    ' In receipt-import mode, passbook, credit and accounting-book rows get one
                    ' slip number per UniqueKeyNumber. Other data classes share one number for the
                    ' whole call. Example: three passbook rows with UniqueKeyNumber 1, 1, 2 and
                    ' DenpyoNumber 0 get numbers A, A, B from two GetDenpyoNumber calls.
                    If Me.m_Mode = ModeType.ReceiptImportMode Then
                        ' コンテキストがインポートの場合、同じインポートデータ際には同じ伝票番号を取得する
                        If shiwake.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value OrElse
                       shiwake.DataClass = ZaiFwConst.SharedImport.DataClass.Credit.Value OrElse
                       shiwake.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then
                            If Not oldUniqkeKeyNumber = shiwake.UniqueKeyNumber Then
                                denpyoNumber = 0
                                oldUniqkeKeyNumber = shiwake.UniqueKeyNumber
                            End If
                        End If
                        ' A row that already carries a DenpyoNumber keeps it and does not consume
                        ' the shared number.
                        If shiwake.DenpyoNumber = 0 AndAlso denpyoNumber = 0 Then
                            denpyoNumber = GetDenpyoNumber(shiwake, shiwakeToCreateData)
                        End If
                        If shiwake.DenpyoNumber = 0 Then
                            shiwake.DenpyoNumber = denpyoNumber
                        End If
                    ElseIf Me.m_Mode = ModeType.SmartStorageMode OrElse Me.m_Mode = ModeType.BillOneMode OrElse Me.m_Mode = ModeType.SmartSeikyuKanriMode Then
                        ' In smart modes the slip number restarts when UniqueKey changes. In
                        ' SmartStorageMode, credit and passbook rows also restart it when
                        ' UniqueKeyNumber changes. Both trackers are updated together so the next
                        ' comparison sees this row's keys.
                        If Not oldUniqueKey = shiwake.UniqueKey OrElse
                            (Me.m_Mode = ModeType.SmartStorageMode AndAlso
                         (shiwake.DataClass = ZaiFwConst.SharedImport.DataClass.Credit.Value OrElse shiwake.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value) AndAlso
                         Not oldUniqkeKeyNumber = shiwake.UniqueKeyNumber) Then
                            denpyoNumber = 0
                            oldUniqueKey = shiwake.UniqueKey
                            oldUniqkeKeyNumber = shiwake.UniqueKeyNumber
                        End If
                        ' Rows that overwrite an existing entry keep their current DenpyoNumber
                        ' and do not draw a new one.
                        If shiwakeDenpyoData Is Nothing Then
                            If shiwake.DenpyoNumber = 0 AndAlso denpyoNumber = 0 Then
                                denpyoNumber = GetDenpyoNumber(shiwake, shiwakeToCreateData)
                            End If
                            If shiwake.DenpyoNumber = 0 Then
                                shiwake.DenpyoNumber = denpyoNumber
                            End If
                        End If
                    Else
                        ' In the remaining modes each row still at 0 gets its own number, so no
                        ' number is shared between rows.
                        If shiwake.DenpyoNumber = 0 Then shiwake.DenpyoNumber = GetDenpyoNumber(shiwake, shiwakeToCreateData)
                    End If

                    ' seikyuKbnData is refreshed for this row's slip date before the two lookups
                    ' below read it.
                    UpdateSeikyuKbnData(shiwake.DenpyoDate)
                    ' AndAlso binds tighter than OrElse. A setting matches on subject plus
                    ' department, or on auxiliary subject code plus UF subject code, and the first
                    ' match wins.
                    Dim kariKbn As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(s) s.Kamoku = shiwake.KariKamokuCode AndAlso s.Bumon = shiwake.KariBumonCode OrElse s.CmmHojoKamokuCode = shiwake.KariHojoKamokuCode2 AndAlso s.CmmUfKamokuCode = shiwake.KariUFKamokuCode)
                    Dim kashiKbn As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(s) s.Kamoku = shiwake.KashiKamokuCode AndAlso s.Bumon = shiwake.KashiBumonCode OrElse s.CmmHojoKamokuCode = shiwake.KashiHojoKamokuCode2 AndAlso s.CmmUfKamokuCode = shiwake.KashiUFKamokuCode)

                    Dim IsSeikyu As Boolean = False
                    If kariKbn IsNot Nothing AndAlso kariKbn.ControlKbn = "1" Then
                        IsSeikyu = True
                    ElseIf kashiKbn IsNot Nothing AndAlso kashiKbn.ControlKbn = "1" Then
                        IsSeikyu = True
                    End If

                    ' ControlKbn "2" on either side keeps the gross amount in the consumption-tax
                    ' branches below and is passed to the split, build and tax steps.
                    Dim UriageSiireKbn As Boolean = False
                    If kariKbn IsNot Nothing AndAlso kariKbn.ControlKbn = "2" Then
                        UriageSiireKbn = True
                    ElseIf kashiKbn IsNot Nothing AndAlso kashiKbn.ControlKbn = "2" Then
                        UriageSiireKbn = True
                    End If
                    ' The split result holds the main line at index 0 and, when BunriKbn is set,
                    ' the tax line at index 1 (used further down). The built row is overlaid with
                    ' index 0.
                    Dim writerBunriInfo As ZaiFw2ZeigakuShiwakeBunriOutputData = Me.CallZeigakuShiwakeBunri(UriageSiireKbn, shiwake, False)
                    Dim writeShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = Me.MakeInsertShiwake(ShiwakeDataList.ShiwakeDenpyoData, shiwakeNumber, shiwake, shiwakeToCreateData, UriageSiireKbn)
                    writeShiwake = Me.SetBunriShiwake(writeShiwake, writerBunriInfo.CShiwakeDs.M_ZaiShiwakeDenpyo(0))

                    Dim HasBunri As Boolean = False
                    ' Only the first client-info row's processing method is read. A value other
                    ' than "0", "1" or "2" leaves Kingaku as MakeInsertShiwake and SetBunriShiwake
                    ' set it.
                    Select Case KomonsakiData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho
                        Case "0"
                            If shiwake.KariInputKbn = "0" AndAlso shiwake.KashiInputKbn = "0" Then
                                writeShiwake.Kingaku = shiwake.Kingaku
                            Else
                                If UriageSiireKbn Then
                                    writeShiwake.Kingaku = shiwake.Kingaku
                                Else
                                    ' The tax is moved out of the main amount and HasBunri marks
                                    ' that a separate tax entry may follow. Example: Kingaku 1100
                                    ' with Shohizeigaku 100 writes 1000.
                                    writeShiwake.Kingaku = shiwake.Kingaku - shiwake.Shohizeigaku
                                    HasBunri = True
                                End If
                            End If
                        ' Method "1" keeps the gross amount and turns input kind "1" into "2" on
                        ' the written row only. The source row's kinds stay unchanged for the tax
                        ' calculation below.
                        Case "1"
                            writeShiwake.Kingaku = shiwake.Kingaku
                            If writeShiwake.KariInputKbn = "1" Then
                                writeShiwake.KariInputKbn = "2"
                            End If
                            If writeShiwake.KashiInputKbn = "1" Then
                                writeShiwake.KashiInputKbn = "2"
                            End If
                        Case "2"
                            If shiwake.KariInputKbn = "1" OrElse shiwake.KashiInputKbn = "1" Then
                                If UriageSiireKbn Then
                                    writeShiwake.Kingaku = shiwake.Kingaku
                                    writeShiwake.KariInputKbn = shiwake.KariInputKbn
                                    writeShiwake.KashiInputKbn = shiwake.KashiInputKbn
                                Else
                                    writeShiwake.Kingaku = shiwake.Kingaku - shiwake.Shohizeigaku
                                    HasBunri = True
                                End If
                            Else
                                writeShiwake.Kingaku = shiwake.Kingaku
                                writeShiwake.KariInputKbn = shiwake.KariInputKbn
                                writeShiwake.KashiInputKbn = shiwake.KashiInputKbn
                            End If
                    End Select

                    ' SetShohizeigaku finishes the tax fields as the row is added. The local
                    ' writeShiwake still refers to the row before that call's return, and it is
                    ' used for history.
                    ShiwakeDataList.ShiwakeDenpyoData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(Me.SetShohizeigaku(writeShiwake, shiwake, UriageSiireKbn))

                    If Me.m_Mode = ModeType.ReceiptImportMode Then
                        If shiwake.UniqueKeySubNumber = 0 Then
                            ' Only the sub-number-0 row of each UniqueKeyNumber feeds Feedback.
                            ' Dictionary.Add needs each such key to appear once per call.
                            WriteImportShiwakeRowsAutoMappingYoso.Add(shiwake.UniqueKeyNumber, shiwake)
                        End If

                        ' Same page rule as in the image loop, applied to this row's page. It must
                        ' run before MakeInsertShiwakeEx, which receives the flag. Without an
                        ' analysis instruction no page image was added, so no position is kept.
                        If sreq IsNot Nothing AndAlso (sreq.UseImage.Count >= shiwake.ImagePageNo AndAlso
                            sreq.UseImage(shiwake.ImagePageNo - 1) = 0 OrElse
                            sreq.UseImage.Count < shiwake.ImagePageNo AndAlso
                            sreq.UseImage(0) = 0) Then
                            isImportFintechPageNo = False
                        Else
                            isImportFintechPageNo = True
                        End If

                    ElseIf Me.m_Mode = ModeType.BankFileImportMode AndAlso Not shiwake.MappingYoso = String.Empty Then
                        ' The key is the count of main entries written before this one, which
                        ' gives each bank-file row a distinct key.
                        WriteImportShiwakeRowsAutoMappingYoso.Add(shiwakeCount, shiwake)
                    ElseIf Me.m_Mode = ModeType.SmartStorageMode AndAlso shiwake.IsAutoAnalysis Then
                        WriteImportShiwakeRowsAutoAnalysis.Add(New feedBackKeyForStorageData With {.key1 = shiwake.UniqueKeyNumber, .key2 = shiwake.UniqueKeySubNumber}, shiwake)
                    End If

                    ' shiwakeCount counts main entries only. Tax entries go to BunriCount and
                    ' deletion entries to DeleteCount.
                    shiwakeCount += 1
                    Dim history As ZaiHistoryData.M_ZaiHistoryRow = Me.MakeInsertHistory(ShiwakeDataList.HistoryData, writeShiwake, newShiwake)
                    ShiwakeDataList.HistoryData.M_ZaiHistory.AddM_ZaiHistoryRow(history)

                    If Not shiwake.FusenColorKbn = String.Empty Then
                        ' A sticky note is written only for rows with a colour kind and shares the
                        ' main entry's serial number.
                        Dim fusen As ZaiFusenData.M_ZaiFusenRow = Me.MakeInsertFusen(ShiwakeDataList.FusenData, shiwakeNumber, shiwake)
                        ShiwakeDataList.FusenData.M_ZaiFusen.AddM_ZaiFusenRow(fusen)
                    End If

                    ' Extension rows are skipped in NormalImportMode and, in BillOneMode, for rows
                    ' with a blank Path. shiwakeEx keeps this row's extension so the tax entry
                    ' below can copy it.
                    If Not Me.m_Mode = ModeType.NormalImportMode Then
                        If Not Me.m_Mode = ModeType.BillOneMode OrElse Not shiwake.Path.Trim = String.Empty Then
                            shiwakeEx = Me.MakeInsertShiwakeEx(ShiwakeDataList.ShiwakeExtensionData, shiwakeNumber, shiwake, isImportFintechPageNo, fintechImageKey, imageHash)
                            ShiwakeDataList.ShiwakeExtensionData.M_ZaiShiwakeDenpyoExtension.AddM_ZaiShiwakeDenpyoExtensionRow(shiwakeEx)
                        End If
                    End If


                    ' The separate tax entry is never built when ZeinukiOmitZeiShiwakeKbn is set.
                    If Not BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn Then
                        Dim shohizeigaku As Decimal = 0
                        ' Input kind "1" takes the row's own tax amount. Kind "2" takes the tax
                        ' line from the split, or 0 when no split happened.
                        If shiwake.KariInputKbn = "1" OrElse shiwake.KashiInputKbn = "1" Then
                            shohizeigaku = shiwake.Shohizeigaku
                        ElseIf shiwake.KariInputKbn = "2" OrElse shiwake.KashiInputKbn = "2" Then
                            If writerBunriInfo.BunriKbn Then
                                shohizeigaku = writerBunriInfo.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku
                            Else
                                shohizeigaku = 0
                            End If
                        Else
                            shohizeigaku = 0
                        End If
                        ' Yields 1 only when the written row has input kind "1" on either side and
                        ' either side's tax kind is in KazeiKbnKamotsuList.
                        Dim KariKazeiKbn = If(writeShiwake.KariInputKbn = "1" OrElse writeShiwake.KashiInputKbn = "1", If(KazeiKbnKamotsuList.Contains(writeShiwake.KariKazeiKbn) OrElse KazeiKbnKamotsuList.Contains(writeShiwake.KashiKazeiKbn) = True, 1, 0), 0)
                        Dim kazeiKbn As Boolean = CBool(KariKazeiKbn)

                        If Me.Item(shiwake.DenpyoDate) Then
                            If HasBunri AndAlso writerBunriInfo.BunriKbn Then
                                ' A tax entry is added when zero-amount input is off and the tax
                                ' is non-zero, or when zero-amount input is on and the row is not
                                ' of a kind in KazeiKbnKamotsuList.
                                If Not m_ShiwakeKingakuInputControlData.ShiwakeKingakuZeroInputKbn AndAlso Not shohizeigaku = 0 OrElse
                                    m_ShiwakeKingakuInputControlData.ShiwakeKingakuZeroInputKbn AndAlso Not kazeiKbn Then
                                    If shiwakeDenpyoData Is Nothing Then
                                        serialNumber += 1
                                        shiwakeNumber = serialNumber
                                    Else
                                        ' For an overwritten row, the tax entry reuses the
                                        ' matching extension row with the highest serial, negated.
                                        ' With no match it falls back to a fresh local serial.
                                        Dim shiwakeExt As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = ShiwakeExtensionData.M_ZaiShiwakeDenpyoExtension.Where(Function(x) x.ReceiptKamokuInferenceData = shiwake.ReceiptKamokuInferenceData).OrderByDescending(Function(x) x.SerialNumber).FirstOrDefault
                                        If shiwakeExt Is Nothing Then
                                            serialNumber += 1
                                            shiwakeNumber = serialNumber
                                        Else
                                            shiwakeNumber = shiwakeExt.SerialNumber * -1
                                        End If
                                    End If
                                    writeShiwake = Me.MakeInsertShiwake(ShiwakeDataList.ShiwakeDenpyoData, shiwakeNumber, shiwake, shiwakeToCreateData, False)
                                    writeShiwake = Me.SetBunriShiwake(writeShiwake, writerBunriInfo.CShiwakeDs.M_ZaiShiwakeDenpyo(1))
                                    writeShiwake.Kingaku = shohizeigaku
                                    ShiwakeDataList.ShiwakeDenpyoData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(Me.SetShohizeigaku(writeShiwake, Nothing, False))

                                    BunriCount += 1
                                    Dim history2 As ZaiHistoryData.M_ZaiHistoryRow = Me.MakeInsertHistory(ShiwakeDataList.HistoryData, writeShiwake, newShiwake)
                                    ShiwakeDataList.HistoryData.M_ZaiHistory.AddM_ZaiHistoryRow(history2)

                                    ' The test matches the one at the main entry, so shiwakeEx
                                    ' here is the extension row just created for this source row.
                                    If Not Me.m_Mode = ModeType.NormalImportMode Then
                                        If Not Me.m_Mode = ModeType.BillOneMode OrElse Not shiwake.Path.Trim = String.Empty Then
                                            Dim shiwakeEx2 As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = ShiwakeDataList.ShiwakeExtensionData.M_ZaiShiwakeDenpyoExtension.NewM_ZaiShiwakeDenpyoExtensionRow
                                            shiwakeEx2.ItemArray = shiwakeEx.ItemArray
                                            shiwakeEx2.SerialNumber = shiwakeNumber
                                            ' The "@" suffix keeps the tax entry's inference key
                                            ' apart from the main entry's. Example: "abc" becomes
                                            ' "abc@", so lookups by the main key do not return it.
                                            shiwakeEx2.ReceiptKamokuInferenceData = shiwakeEx2.ReceiptKamokuInferenceData & "@"
                                            ShiwakeDataList.ShiwakeExtensionData.M_ZaiShiwakeDenpyoExtension.AddM_ZaiShiwakeDenpyoExtensionRow(shiwakeEx2)
                                        End If
                                    End If
                                End If
                            End If

                        End If
                    End If

                    If Me.m_Mode = ModeType.SmartStorageMode OrElse Me.m_Mode = ModeType.BillOneMode Then
                        ' Called once per main entry, with the shared timestamp taken before the
                        ' loop.
                        AddSharedAutoMapping(shiwake, updateDate)
                    End If

                    ' Tax entries share the source row's date, so checking the main row covers
                    ' them.
                    If minDenpyoDate > shiwake.DenpyoDate Then
                        minDenpyoDate = shiwake.DenpyoDate
                    End If
                End If
            End If
        Next

        ' 3.11.4.2 Fintech手入力伝票 Add Start
        If Me.m_Mode = ModeType.ReceiptImportMode Then
            ' Feedback returns a page number that AddCount sends with the image key. A failure
            ' here returns before the insert, so none of the built rows are saved.
            Dim imagePageNo As Integer = Feedback(WriteImportShiwakeRowsAutoMappingYoso, uniqueKey, fintechImageKey)
            Dim ZaiFwFintechAIcheckCountResult = Me.fintechUILogic.AddCount(Me.UserContext, imagePageNo, fintechImageKey)
            If Not ZaiFwFintechAIcheckCountResult.ReturnCode = "00" Then
                writerResultInfo.ErrorCount = 1
                writerResultInfo.ErrorMessage = ZaiFwFintechAIcheckCountResult.ReturnMessage
                Return writerResultInfo
            End If
        ElseIf Me.m_Mode = ModeType.BankFileImportMode Then
            ' Bank-file feedback returns nothing that is checked, so the insert always follows in
            ' this mode.
            Me.BankFileFeedback(WriteImportShiwakeRowsAutoMappingYoso)
        ElseIf Me.m_Mode = ModeType.SmartStorageMode Then
            Dim ZaiFwSmartAccountingResult As ZaiFwSharedImportResultAccountingConfirmModel = Me.FeedBackSmartStorege(WriteImportShiwakeRowsAutoAnalysis, uniqueKey, fintechImageKey)
            ' A Nothing result counts as failure and reports an empty message.
            If ZaiFwSmartAccountingResult Is Nothing OrElse Not ZaiFwSmartAccountingResult.ReturnCode = "00" Then
                writerResultInfo.ErrorCount = 1
                writerResultInfo.ErrorMessage = If(ZaiFwSmartAccountingResult Is Nothing, "", ZaiFwSmartAccountingResult.ReturnMessage)
                Return writerResultInfo
            End If
        ElseIf Me.m_Mode = ModeType.SmartSeikyuKanriMode Then
            ' The confirmation uses the first row's UniqueKey, page 0 and an empty page list, so
            ' it applies to the whole unit rather than to single rows.
            Dim ZaiFwSmartAccountingConfirm As ZaiFwSharedImportResultAccountingConfirmModel = Me.fintechUILogic.SmartAccountingConfirm(Me.UserContext, Me.SharedImportServiceType.Value, Me.SharedImportGroupModel, rows(0).UniqueKey, 0, New List(Of Integer), fintechImageKey)
            If Not ZaiFwSmartAccountingConfirm.ReturnCode = "00" Then
                writerResultInfo.ErrorCount = 1
                writerResultInfo.ErrorMessage = ZaiFwSmartAccountingConfirm.ReturnMessage
                Return writerResultInfo
            End If
        End If
        ' 3.11.4.2 Fintech手入力伝票 Add End

        writerResultInfo.shiwakeEx = ShiwakeDataList.ShiwakeExtensionData

        ' The four collected sets are inserted by one gateway call, and its Boolean result becomes
        ' IsError.
        Dim GW As New ZaiFw2ShiwakeListInputControlLogicGW
        writerResultInfo.IsError = GW.ShiwakeDataInsert(Me.UserContext, ShiwakeDataList)

        ' Counts are copied only on this path. Every early return reports zero counts apart from
        ' ErrorCount 1.
        writerResultInfo.ShiwakeCount = shiwakeCount
        writerResultInfo.BunriCount = BunriCount
        writerResultInfo.ErrorCount = ErrorCount
        writerResultInfo.DeleteCount = DeleteCount
        Return writerResultInfo

    End Function

#End Region


End Class
