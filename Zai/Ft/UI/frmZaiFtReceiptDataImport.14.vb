' Imports and validates selected journal entries from analysed receipt images, then updates the
' left-hand data list to match. ShiwakeImportStart checks the selection, can claim the affected
' periods in multi-user mode, asks for confirmation and passes the import to uclShiwakeInput. It
' then removes imported rows from dgdDataList and copies the result's extension rows into
' receiptImportData. SetCheck, GetTsukisuData and SetDataListMRowNewPotisionFilter link a
' data-list row to its entry rows through a UniqueKey filter and decide which rows may be flagged
' for import. RemakeShiwakeData rebuilds the entry rows from cached analysis results, and
' SaveFintechInfo writes changed display settings and the window height.
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Text
Imports System.Threading
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway

Partial Public Class frmZaiFtReceiptDataImport
    Inherits Zai.Fw.UI.frmZaiFwFormBase
    Implements IMessageFilter

#Region "メンバー変数"

#End Region

    ''' <summary>
    ''' Runs the whole import. isImportCheck is set True first and cleared only after validation
    ''' passes, so every early return during validation leaves it True. After the import, the method
    ''' either rebuilds an empty screen on a background thread, moves to the next usable row, or
    ''' closes the form for an InputByRegister result.
    ''' </summary>
    Private Sub ShiwakeImportStart()
        Me.isImportCheck = True
        If Me.threadAnalysis IsNot Nothing Then
            ' ThreadState combines flags such as Background and WaitSleepJoin, so IsAlive is
            ' tested instead.
            If Me.threadAnalysis.IsAlive Then
                '動作中の場合、エラーメッセージを表示する
                UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Processing", "", "", "", "", "", "")
                Return
            End If
        End If

        ' A True result from ShiwakeCheck stops the import here, before any lock or confirmation.
        If uclShiwakeInput.ShiwakeCheck() Then
            Return
        End If

        ' At least one entry row must carry ImportFlg = True, otherwise there is nothing to
        ' import.
        If uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(data) data.ImportFlg = True).Count() = 0 Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TargetNoData", "", "", "", "", "", "")
            Return
        End If
        Me.isImportCheck = False

        If ZaiFwUIUtil.IsMultiUserEnable Then
            Dim keys As New List(Of Integer)

            ' ToTable(True, "DenpyoDate") gives one row per distinct voucher date among flagged
            ' rows, and keys stays duplicate-free. For example, flagged rows dated on two days of
            ' the same period yield two dates but one Tsukisu key.
            For Each row As DataRow In New DataView(uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse, "ImportFlg=True", String.Empty, DataViewRowState.CurrentRows).ToTable(True, "DenpyoDate").Rows
                Dim tukisuData As CZaiTsukisuData.C_ZaiTsukisuRow = GetTsukisuData(CDate(row("DenpyoDate")))
                If Not keys.Contains(tukisuData.Tsukisu) Then
                    keys.Add(tukisuData.Tsukisu)
                End If
            Next
            Dim logicGw As New ZaiFwCommonLogicGW
            ' A return value of 1 means the periods could not be claimed, so the import is
            ' abandoned before the user is asked anything.
            If logicGw.UpdateGetsujiSelecterData(Me.UserContext, keys) = 1 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsuki", "", "", "", "", "", "")
                Return
            End If
        End If

        ' If the user declines, the claim made above is dropped by sending an empty key list, so
        ' the periods stay free for other users.
        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ImportStart", "", "", "", "", "", "") <> System.Windows.Forms.DialogResult.Yes Then
            If ZaiFwUIUtil.IsMultiUserEnable Then
                Dim logicGw As New ZaiFwCommonLogicGW
                logicGw.UpdateGetsujiSelecterData(Me.UserContext, New List(Of Integer))
            End If
            Return
        End If

        uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
        uclShiwakeInput.IndustryType = Me.industryType
        Dim result As ZaiFw2ShiwakeListInputImportResultData = uclShiwakeInput.ExecuteShiwakeDataImport()

        Try

            Me.dgdDataList.Redraw = False
            ' Rows are walked from last to first because RemoveMRow shifts the indexes of later
            ' rows. A row is removed when its UniqueKey no longer appears in the entry data after
            ' the import, and its image file is unlocked first.
            For rowIndex As Integer = Me.dgdDataList.MRows.Count - 1 To 0 Step -1
                If uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.FirstOrDefault(Function(checkRow) checkRow.UniqueKey = Me.dgdDataList.Item(rowIndex, "UniqueKey").Text) Is Nothing Then
                    '２つ目以降の場合見なくていいやつは消す
                    If Me.lockManager IsNot Nothing Then
                        Me.lockManager.Unlock(dgdDataList.Item(rowIndex, "ImageFilePath").Text)
                    End If
                    Me.dgdDataList.RemoveMRow(rowIndex, True)
                End If
            Next

        Catch ex As Exception
            ' Errors while pruning are only logged. Finally still turns redraw back on, and the
            ' import result is processed anyway.
            Logger.Instance.WriteLine(LogLevel.Error, ex.ToString)

        Finally
            Me.dgdDataList.Redraw = True
        End Try

        ' Commits the list table's pending row changes after the removals above.
        analysisListData.C_ZaiSharedImportDataList.AcceptChanges()

        ' Each extension row is copied by ItemArray into a new row of receiptImportData's table,
        ' because a DataRow object can belong to only one table.
        For Each fintechData As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow In result.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.Rows

            Dim receiptData As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = receiptImportData.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.NewM_ZaiShiwakeDenpyoExtensionRow
            receiptData.ItemArray = fintechData.ItemArray
            receiptImportData.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.AddM_ZaiShiwakeDenpyoExtensionRow(receiptData)

        Next

        ' index is the first row that can still be activated, or -1 when none remains, which
        ' drives the branch below.
        Dim index As Integer = -1
        '有効なインデックスの取得
        For i As Integer = 0 To Me.dgdDataList.MaxMRows - 1
            If Me.dgdDataList.MRows(i).CanActivate Then
                index = i
                Exit For
            End If
        Next i

        If result.ShiwakeDenpyoExtensionData IsNot Nothing AndAlso result.Status <> ZaiFw2ShiwakeListInputImportResultData.StatusType.InputByRegister Then

            ' After a full analysis, settings are saved, and the exclusion is released once;
            ' hasExclusion is reset so it is not released again.
            If Me.isAllAnalys Then
                Me.SaveFintechInfo()
                If Me.hasExclusion Then
                    Me.ReleaseExclusion()
                    Me.hasExclusion = False
                End If
            End If

            ' No entry rows or no usable list row left: the form is hidden, every cache is cleared
            ' and the data is reloaded.
            If Me.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Count = 0 OrElse index = -1 Then
                Me.Opacity = 0
                Me.Visible = False

                Me.uclShiwakeInput.ShiwakeData.Clear()
                Me.analysisListData.C_ZaiSharedImportDataList.Clear()
                Me.uclShiwakeInput.AnalysisFeedBackData.Clear()
                Me.imageAnalysisInstructData.Clear()
                Me.imageAnalysisNumber.Clear()

                ' The loader thread runs while the zoom image, voucher window and thumbnails are
                ' cleared; Join below makes sure analysisListData is filled before it is rebound
                ' to the grid.
                Me.initDataThread = New Thread(New ThreadStart(AddressOf GetDataFromLogic))
                Me.initDataThread.IsBackground = True
                Me.initDataThread.Start()
                Me.SetZoomImage(Nothing, Nothing)
                If frmVoucherImage IsNot Nothing Then
                    frmVoucherImage.ImageFiles = Nothing
                    Me.frmVoucherImage.Dispose()
                    Me.frmVoucherImage = Nothing
                End If
                Me.ShowThumbnail()

                If Me.initDataThread IsNot Nothing Then
                    Me.initDataThread.Join()
                    Me.initDataThread = Nothing
                End If
                Me.dgdDataList.DataSource = Me.analysisListData
                Me.dgdDataList.DataMember = "C_ZaiSharedImportDataList"
                ' After rebinding, every list row is disabled and cannot be activated, so nothing
                ' is selectable until another load.
                For i As Integer = 0 To Me.dgdDataList.MaxMRows - 1
                    Me.dgdDataList.MRows(i).Enabled = False
                    Me.dgdDataList.MRows(i).CanActivate = False
                Next
                Return
            End If

            ' Otherwise the next usable row is shown: the filter is forced, values are refreshed
            ' and focus goes to the first entry row's ImportFlg cell.
            Me.dgdDataList.ActiveMRowIndex = index
            Me.SetDataListMRowNewPotisionFilter(True)

            uclShiwakeInput.SetAllValue()

            Me.ActiveControl = Me.uclShiwakeInput
            Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = 0
            Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"

        ElseIf result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.InputByRegister Then

            ' For InputByRegister, the next row is shown when one exists, and the form then always
            ' closes.
            If index <> -1 Then
                Me.dgdDataList.ActiveMRowIndex = index
                Me.SetDataListMRowNewPotisionFilter(True)

                uclShiwakeInput.SetAllValue()

                Me.ActiveControl = Me.uclShiwakeInput
                Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = 0
                Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
            End If
            ' _isClosing is set before Close so it already holds during the close sequence.
            Me._isClosing = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the login call reports anything other than "00", so True means the check
    ''' failed.
    ''' </summary>
    Private Function CheckJalnorexID() As Boolean

        Dim ret As Zai.Fw.Data.ZaiFwFintechResultModel = fintechUILogic.GetLogin(Me.UserContext)

        If ret.ReturnCode <> "00" Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Moves the zoomed image from the inline panel to a separate voucher window. The window is
    ''' built new each time, handlers are attached for its closing and image-to-data events, and it
    ''' shows the active list row's image with the active entry row, or no key when no list row is
    ''' active.
    ''' </summary>
    Private Sub ZoomImageWindow()

        Me.pnlZoomImage.Visible = False
        Me.picZoomImage.ImageFiles = Nothing
        Me.frmVoucherImage = New Zai.Fw.UI.frmZaiFwVoucherImage
        AddHandler Me.frmVoucherImage.FormClosed, AddressOf Me.frmVoucherImage_Closed
        AddHandler Me.frmVoucherImage.ImageToDataViewEvent, AddressOf Me.ImageToDataViewEvent
        ' IsImageImplant False means the image is shown in a window; SaveFintechInfo stores its
        ' inverse as IsImageWindow.
        Me.IsImageImplant = False
        Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing
        If Me.uclShiwakeInput.ActiveDataRowIndex <> -1 Then
            row = Me.uclShiwakeInput.GetSihwakeViewRow(Me.uclShiwakeInput.ActiveDataRowIndex)
        End If
        Me.SetZoomImage(If(Me.dgdDataList.ActiveMRowIndex < 0, Nothing, Me.dgdDataList.Item(Me.dgdDataList.ActiveMRowIndex, "UniqueKey").Text), row)
        Me.frmVoucherImage.Show(Me)
    End Sub


    ''' <summary>
    ''' Sets or clears ImportFlg on every entry row of every list row selected in dgdDataList.
    ''' Clearing is always allowed. Setting is skipped without a message when the voucher date is
    ''' outside ShiwakeInputFromDate to yokkiToDate, has no period marked for input, falls in a
    ''' closed month, or the row has ImportFlgDisableKbn set.
    ''' </summary>
    Private Sub SetCheck(isCheck As Boolean)

        Try
            If Not Me.uclShiwakeInput.dgdShiwakeDenpyo.Enabled OrElse Me.uclShiwakeInput.dgdShiwakeDenpyo.MRows.Count = 0 Then
                Return
            End If

            Dim selectMRanges As MRange() = Me.dgdDataList.GetSelectionRanges()
            If selectMRanges.Length = 0 Then
                Return
            End If

            ' The active cell key is kept so it can be put back after the flags change.
            Dim key As String = Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey

            Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False
            Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
            For Each selectMRange As MRange In selectMRanges
                ' TopMRow to BottomMRow is inclusive, so a single-row selection still covers one
                ' row.
                For index As Integer = selectMRange.TopMRow To selectMRange.BottomMRow
                    Dim denpyoNo As String = Me.dgdDataList.Item(index, "UniqueKey").Text
                    For Each dr As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow In Me.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Select(CreateShiwakeFilterText(denpyoNo), "")
                        If dr.ImportFlg <> isCheck Then
                            If Not isCheck Then
                                dr.ImportFlg = False
                            Else
                                'チェック可能かチェックする
                                Dim isError As Boolean = False
                                ' Both ends are inclusive: a date equal to ShiwakeInputFromDate or
                                ' to yokkiToDate passes this test.
                                If uclShiwakeInput.ShiwakeInputFromDate > dr.DenpyoDate OrElse dr.DenpyoDate > Me.yokkiToDate Then
                                    isError = True
                                Else
                                    Dim tsukisuData As CZaiTsukisuData.C_ZaiTsukisuRow = GetTsukisuData(dr.DenpyoDate)
                                    If tsukisuData Is Nothing OrElse Not tsukisuData.ShiwakeInputUmu Then
                                        '入力有無フラグが"する"になっていないものはエラー
                                        isError = True
                                    Else
                                        Dim tsukiGw As New ZaiFwTsukisuCalcLogicGW
                                        ' The closed-month test uses the period's KiKbn with the
                                        ' voucher month and day, checked against the input
                                        ' control's closed-month data.
                                        If tsukiGw.IsKakuteiTsukiDBLess(Me.UserContext, tsukisuData.KiKbn, dr.DenpyoDate.Month, dr.DenpyoDate.Day, CType(Me.uclShiwakeInput.ShiwakeKakuteiTsukiData, ZaiShiwakeKakuteiTsukiData)) Then
                                            '確定年月までは入力できない
                                            isError = True
                                        End If

                                    End If
                                End If
                                If Not isError AndAlso Not dr.ImportFlgDisableKbn Then
                                    dr.ImportFlg = True
                                End If
                            End If
                        End If
                    Next
                Next
            Next
            'チェックボックスを場所をスルーして設定するとなぜかEndleditイベントが発生するので
            Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = key
        Finally
            Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
        End Try


    End Sub

    ''' <summary>
    ''' Returns the first period row whose KikanFrom to KikanTo range holds the date, with both ends
    ''' inclusive, or Nothing when no period covers it.
    ''' </summary>
    Private Function GetTsukisuData(dateValue As DateTime) As CZaiTsukisuData.C_ZaiTsukisuRow
        For Each row As CZaiTsukisuData.C_ZaiTsukisuRow In Me.uclShiwakeInput.TsukisuData.C_ZaiTsukisu
            If row.KikanFrom <= dateValue AndAlso dateValue <= row.KikanTo Then
                Return row
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Shows in uclShiwakeInput only the entry rows of the active data-list row, so dgdDataList
    ''' must have an active row. The sort is set every time, but the filter, zoom image and
    ''' verification mode are updated only when the filter text changes or isForce is True.
    ''' </summary>
    Private Sub SetDataListMRowNewPotisionFilter(Optional isForce As Boolean = False)
        Me.uclShiwakeInput.ViewSort = "UniqueKey ASC, UniqueKeyNumberForSort ASC, UniqueKeyNumber ASC, UniqueKeySubNumber ASC"
        Dim uniqueKey As String = Me.dgdDataList.Item(Me.dgdDataList.ActiveMRowIndex, "UniqueKey").Text
        Dim newfilter As String = CreateShiwakeFilterText(uniqueKey)

        If isForce OrElse Me.uclShiwakeInput.ViewFilter <> newfilter Then
            Try
                Me.Cursor = Cursors.WaitCursor

                Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False

                Me.uclShiwakeInput.ViewFilter = newfilter
                Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing
                If Me.uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                    row = Me.uclShiwakeInput.GetSihwakeViewRow(Me.uclShiwakeInput.ActiveDataRowIndex)
                End If
                Me.SetZoomImage(uniqueKey, row)

                Dim dataType As String = Me.dgdDataList.Item(Me.dgdDataList.ActiveMRowIndex, "DataType").Text
                ' Verification mode is used only on a wide screen and only for passbook or
                ' accounting-book data.
                If Me.IsScreenWide AndAlso (dataType = ZaiFwConst.SharedImport.DataClass.Passbook.Value OrElse dataType = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value) Then
                    Me.uclShiwakeInput.IsVerification = True
                Else
                    Me.uclShiwakeInput.IsVerification = False
                End If

            Finally
                Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds a DataTable filter expression, for example key A01 gives UniqueKey='A01'.
    ''' </summary>
    Private Function CreateShiwakeFilterText(uniquKey As String) As String
        Return String.Format("UniqueKey='{0}'", uniquKey)
    End Function


    ''' <summary>
    ''' Shortens text to maxLength bytes as counted by sJIS. Tab-separated text keeps whole leading
    ''' pieces, each after the first costing one extra byte, and joins them with separator. With
    ''' maxLength 10 and pieces of 3, 4 and 2 bytes, the totals are 4 and 8, then 11 fails, so only
    ''' the first two pieces are kept. Because the test also adds 1 for the first piece, that piece
    ''' must fit in maxLength minus 1 bytes.
    ''' </summary>
    Private Function RemakeContentsText(contents As String, separator As String, Optional maxLength As Integer = 120) As String
        '区切り文字が発見できる場合、なるべく丁度のバイト数になるまで消去していく
        If contents.IndexOf(vbTab) <> -1 Then

            Dim contentsList As List(Of String) = New List(Of String)
            Dim listStrBytes As Integer = 0
            Dim isCut As Boolean = False

            Dim strs As String() = contents.Split(vbTab.ToCharArray)
            For i As Integer = 0 To strs.Length - 1
                Dim strBytes As Integer = Me.sJIS.GetByteCount(strs(i))
                If listStrBytes + strBytes + 1 <= maxLength Then
                    contentsList.Add(strs(i))
                    listStrBytes += If(listStrBytes = 0, strBytes, strBytes + 1)
                Else
                    If i = strs.Length - 1 AndAlso listStrBytes + strBytes + 1 <= maxLength Then
                        contentsList.Add(strs(i))
                        Exit For
                    End If
                    isCut = True
                    Exit For
                End If
            Next
            contents = String.Join(separator, contentsList.ToArray)

        Else
            ' Text without tabs is cut to maxLength bytes with MidB.
            contents = Framework.Library.Strings.MidB(contents, 1, maxLength)
        End If
        Return contents
    End Function

    ''' <summary>
    ''' Rebuilds every entry row from the analysis results cached in AnalysisFeedBackData.
    ''' isRemakeShiwake stays True while it runs and is reset in Finally, together with redraw and
    ''' the progress dialog. List rows without a cached result produce no entry rows.
    ''' </summary>
    Private Sub RemakeShiwakeData()
        Try
            MyBase.ShowProgress("処理中.....", "明細データを作成中です。" & ControlChars.CrLf & "しばらくお待ちください。")
            Me.isRemakeShiwake = True

            Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False
            Me.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Clear()

            For Each row As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow In Me.analysisListData.C_ZaiSharedImportDataList.Rows
                If Me.uclShiwakeInput.AnalysisFeedBackData.ContainsKey(row.UniqueKey) Then

                    Dim isSeizo As Boolean = False
                    Dim instructData As ZaiFw2FintechAnalysisInstructData = Me.imageAnalysisInstructData(row.ImageFilePath)
                    isSeizo = instructData.isSeizo
                    Dim analysisResultData As ZaiFwFintechAnalysisResultModel = Me.uclShiwakeInput.AnalysisFeedBackData(row.UniqueKey)
                    If analysisResultData.AccountingBook IsNot Nothing AndAlso analysisResultData.AccountingBook.AccountingPages IsNot Nothing Then
                        For Each page As ZaiFwFintechAnalysisAccountingBookPage In analysisResultData.AccountingBook.AccountingPages
                            ' Pages with no mapping have their account and sub-account IDs reset
                            ' to 0. This changes the cached result object, so later rebuilds see
                            ' the reset too.
                            If page.JiMappingRenban = -1 Then
                                page.ChoboKamokuID = 0
                                page.ChoboHojoID = 0
                            End If
                        Next
                    End If
                    ' Any ReturnCode other than "00" is passed on as the error flag of
                    ' SetAnalysisResult.
                    If analysisResultData.ReturnCode = "00" Then
                        Me.SetAnalysisResult(instructData, analysisResultData, isSeizo, False)
                    Else
                        Me.SetAnalysisResult(instructData, analysisResultData, isSeizo, True)
                    End If
                End If
            Next
            ' Called without isForce, so the filter is reapplied only if the active row's key
            ' differs from the current filter.
            Me.SetDataListMRowNewPotisionFilter()
            Me.uclShiwakeInput.dgdShiwakeDenpyo.Focus()
            Me.uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition = New MPosition(0, 0, 0)
            ' The entered-cell handler is called directly, with Nothing as event data, so the
            ' screen follows the newly activated first cell.
            uclShiwakeInput_EnteredCell(Me.uclShiwakeInput.dgdShiwakeDenpyo, Nothing)
        Finally
            Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
            MyBase.CloseProgress()
            Me.isRemakeShiwake = False
        End Try

    End Sub

    ''' <summary>
    ''' Writes settings only for main input when both data sets exist, reading the first
    ''' M_ZaiFintechInfo row, which must exist. The write happens when a display flag changed, the
    ''' mapping was updated or thumbnail settings were changed, and the two dirty flags are cleared
    ''' afterwards.
    ''' </summary>
    Private Sub SaveFintechInfo()
        If isMainInput AndAlso receiptImportData IsNot Nothing AndAlso FintechInfoData IsNot Nothing Then
            Dim isSave As Boolean = False
            Dim fintechRow As ZaiFintechInfoData.M_ZaiFintechInfoRow = FintechInfoData.M_ZaiFintechInfo(0)
            ' When both stored flags already match the current screen, the row is left untouched
            ' and isSave stays False.
            If fintechRow.IsImageWindow = Not IsImageImplant AndAlso fintechRow.IsSeirekiInput = Not uclShiwakeInput.IsWarekiInput Then
            Else

                fintechRow.IsImageWindow = Not IsImageImplant
                fintechRow.IsSeirekiInput = Not uclShiwakeInput.IsWarekiInput
                isSave = True
            End If
            fintechRow = Nothing
            If isSave OrElse isMappingUpdate OrElse Me.IsThumbnailSettingWrite Then
                Dim logicGW As New ZaiFtFintechBusinessLogicGW
                logicGW.SetReceiptImportData(Me.UserContext, receiptImportData, Me.isMappingUpdate)
                isMappingUpdate = False
                Me.IsThumbnailSettingWrite = False
            End If
        End If

        ' Stores the form height and upper panel height as one string, for example 800 and 300
        ' become "800:300". An Other_Height record is created when none exists yet.
        If Not isload Then
            Dim pathInfo As Framework.Data.PathInfoData = Framework.UI.PathController.Instance.GetPathInfo(MyBase.FormID, MyBase.HelpID, "Other_Height")
            If pathInfo Is Nothing Then
                pathInfo = New Framework.Data.PathInfoData
                pathInfo.FormID = MyBase.FormID
                pathInfo.HelpID = MyBase.HelpID
                pathInfo.Control = "Other_Height"
            End If
            pathInfo.Path = String.Format("{0}:{1}", Me.Height, Me.pnlUpper.Height)
            Framework.UI.PathController.Instance.SetPathInfo(pathInfo)
        End If


    End Sub

End Class
