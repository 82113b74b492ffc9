' Fills the summary (Tekiyo) and category text of journal rows from imported records, with the
' rules chosen by ServiceType, DataClass and the Filler3 switch on the first fintech info row. It
' also looks up account, sub-account and department rows, builds default consumption-tax data, and
' asks the user for an import file. SetDataListMRowNewPotisionFilter narrows uclShiwakeInput to
' the data-list row the user selected, then calls SetZoomImage. SetZoomImage picks an image from
' cutImageList or imageList through SelectUseImage. ReleaseLock unlocks the files held in
' smartData, and ShiwakeInsert copies the active journal row and renumbers its siblings in the
' shared ShiwakeData table.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Strings
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Extensions
Imports Jalnorex.Ixvorio.Framework.UI.BaseForm
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeListInputControlUseData
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiSharedImportDataListData
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports System.Linq

Partial Public Class frmZaiFtSharedImport
    Inherits frmZaiFwFormBase

#Region "メソッド"

#Region "自動仕訳関連"

    ''' <summary>
    ''' 摘要区分名称設定
    ''' </summary>
    Private Sub SetTekiyoCategoryName(ByVal dataClass As String, ByVal detailType As String, ByVal contents As String, ByVal tradeName As String, ByVal memo As String, ByVal id As String, ByVal row As C_ZaiShiwakeListInputControlUseRow)
        ' tradeName is cut with MidB to at most 100 before any branch, so every later use sees the
        ' shortened value.
        tradeName = MidB(value:=tradeName, start:=1, length:=100)
        ' The summary starts as "#" plus the id, followed by the trade name when it is not blank;
        ' parts are later joined with single spaces.
        If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri Then
            Dim tekiyoStrs As New List(Of String)
            tekiyoStrs.Add($"#{id}")
            If tradeName.Trim <> String.Empty Then
                tekiyoStrs.Add(tradeName)
            End If
            If dataClass = ZaiFwConst.SharedImport.DataClass.Receivable.Value Then
                If contents.Trim <> String.Empty Then
                    ' When Filler3 is set, contents are appended only if the parts joined so far
                    ' are shorter than 72 characters, and the rest of that budget is passed on.
                    ' Example: "#12 ABC" is 7 characters long, so RemakeContentsText gets a limit
                    ' of 65.
                    If Me.sharedImportData.FintechInfoData.M_ZaiFintechInfo(0).Filler3 Then
                        Dim beforeContentsLeng As Integer = String.Join(" ", tekiyoStrs.ToArray).Length
                        If beforeContentsLeng < 72 Then
                            tekiyoStrs.Add(Me.RemakeContentsText(contents, ",", 72 - beforeContentsLeng))
                        End If
                    End If
                End If
                ' The 72 budget above counts String.Length characters, so the joined text is still
                ' capped by TekiyoLength.
                row.Tekiyo = TekiyoLength(String.Join(" ", tekiyoStrs.ToArray))
                ' Detail type "2" gets a fixed withholding-tax category. Any other value gets the
                ' contents reformatted on "," with a limit of 120.
                If detailType = "2" Then
                    row.CategoryName = "源泉徴収税"
                Else
                    row.CategoryName = Me.RemakeContentsText(contents, ",", 120)
                End If
            ElseIf dataClass = ZaiFwConst.SharedImport.DataClass.ReceivableDeposit.Value Then
                ' Deposit rows append contents and memo with no per-part budget; only TekiyoLength
                ' caps the joined result.
                If contents.Trim <> String.Empty Then
                    tekiyoStrs.Add(contents)
                End If
                If memo.Trim <> String.Empty Then
                    tekiyoStrs.Add(memo)
                End If
                row.Tekiyo = TekiyoLength(String.Join(" ", tekiyoStrs.ToArray))
                row.CategoryName = "入金"
                ' Detail types "1" to "8" add a bracketed suffix. Any other value leaves the plain
                ' "入金" category.
                If detailType = "1" Then
                    row.CategoryName += "[現金]"
                ElseIf detailType = "2" Then
                    row.CategoryName += "[振込]"
                ElseIf detailType = "3" Then
                    row.CategoryName += "[手形(電子記録債権)]"
                ElseIf detailType = "4" Then
                    row.CategoryName += "[手数料]"
                ElseIf detailType = "5" Then
                    row.CategoryName += "[買掛相殺額]"
                ElseIf detailType = "6" Then
                    row.CategoryName += "[その他相殺額]"
                ElseIf detailType = "7" Then
                    row.CategoryName += "[過剰入金]"
                ElseIf detailType = "8" Then
                    row.CategoryName += "[源泉徴収税]"
                End If
            ElseIf dataClass = ZaiFwConst.SharedImport.DataClass.DepositCancell.Value Then
                ' Deposit cancellations set only CategoryName; Tekiyo keeps whatever the row
                ' already held.
                row.CategoryName = "入金取消"
            End If
        ElseIf Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.BillOne Then
            ' With Filler3 off, BillOne uses only the trade name. With it on, a space and the memo
            ' are added when the memo is not empty. The category is always the trade name.
            If Me.sharedImportData.FintechInfoData.M_ZaiFintechInfo(0).Filler3 = False Then
                row.Tekiyo = TekiyoLength(tradeName)
            Else
                row.Tekiyo = Me.TekiyoLength(tradeName & If(memo = String.Empty, "", Space(1) & memo))
            End If
            row.CategoryName = tradeName
        Else
            ' Credit and passbook data take their summary from contents alone. Other data classes
            ' depend on Filler3.
            Select Case dataClass
                Case ZaiFwConst.SharedImport.DataClass.Credit.Value, ZaiFwConst.SharedImport.DataClass.Passbook.Value
                    row.Tekiyo = TekiyoLength(contents)
                Case Else
                    ' TradeNameに値が入るようになったので摘要は取引名のみ
                    If Me.sharedImportData.FintechInfoData.M_ZaiFintechInfo(0).Filler3 = False Then
                        row.Tekiyo = tradeName
                    Else
                        ' 2021-10-07 ソースも摘要も取引名が入るようになるので"取引名　摘要"の表示に
                        Dim point As String = If((tradeName.Trim = String.Empty OrElse contents.Trim = String.Empty), String.Empty, Space(1))

                        ' 取引名の登録桁数に応じた摘要に入る文字数 = 72 - (取引名全角増加後のバイト数 + " "バイト数)
                        Dim length As Integer = 72 - (sJIS.GetByteCount(tradeName) + 1)
                        row.Tekiyo = tradeName & If(contents = String.Empty OrElse length < 1, "", point & Me.RemakeContentsText(contents, ",", length))
                    End If
            End Select
            ' For every service other than the two above, the category comes from the contents
            ' reformatted on ",", with a limit of 120.
            row.CategoryName = Me.RemakeContentsText(contents, ",", 120)
        End If
    End Sub

    ''' <summary>
    ''' 摘要桁数チェック
    ''' </summary>
    Private Function TekiyoLength(value As String) As String
        ' Text containing vbCrLf may run to 74 instead of 72, two more units, matching the two
        ' characters of the line break.
        If value.Contains(vbCrLf) Then
            Return MidB(value, 1, 74)
        End If
        Return MidB(value, 1, 72)
    End Function

    ''' <summary>
    ''' 勘定科目マスタ検索
    ''' </summary>
    Private Function GetKanjoKamokuRow(kamokuNaibuID As Integer) As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' Returns the first account row with the given internal ID, or Nothing when none matches.
        Return Me.uclShiwakeInput.KamokuData.M_ZaiKanjoKamoku _
                                 .Where(Function(r) r.KamokuNaibuID = kamokuNaibuID).FirstOrDefault
    End Function

    ''' <summary>
    ''' 補助科目マスタ検索
    ''' </summary>
    Private Function GetHojoKamokuRow(kamokuNaibuID As Integer,
                                      hojoNaibuID As Integer) As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        ' Keyed by the current office ID and client NaibuID plus the account and sub-account IDs;
        ' the typed FindBy returns Nothing when no row matches.
        Return Me.uclShiwakeInput.HojoData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(
                UserContext.JimushoID, UserContext.Komonsaki.NaibuID, kamokuNaibuID, hojoNaibuID)
    End Function

    ''' <summary>
    ''' 部門マスタ検索
    ''' </summary>
    Private Function GetBumonRow(bumonNaibuID As Integer) As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        ' Same lookup pattern for departments, keyed by office, client and department internal ID.
        Return Me.uclShiwakeInput.BumonData.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(
               UserContext.JimushoID, UserContext.Komonsaki.NaibuID, bumonNaibuID)
    End Function

    ''' <summary>
    ''' 消費税区分初期設定
    ''' </summary>
    Private Function CallShohizeiKbnDefault(ByVal dsShiwake As ZaiShiwakeDenpyoData) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        ' 仕訳電票データをセット
        '   仕訳消費税区分初期設定用にセットする(初回に、仕訳入力の顧問先・課税区分・基本情報で作る)
        If Me.shohizeiDefaultData Is Nothing Then
            ' The input data is built only on the first call and reused afterwards; each later
            ' call only swaps in the new voucher dataset.
            Me.shohizeiDefaultData = New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData With {
                .KomonsakiInfoDs = CmmKomonsakiInfo, .KazeiKbnDs = KazeiKbn, .KazeiKbnSetteiDs = KazeiKbnSetteiData, .BasicInfoDs = BasicInfoData}
        End If
        Me.shohizeiDefaultData.CShiwakeDs = dsShiwake

        Dim logicGW = New Fw.UI.ServiceGateway.ZaiFwShohizeiKbnLogicGW()
        ' The tax-rate list is fetched for the voucher date, or for yokkiToDate when the date is
        ' still DateTime.MinValue. The first voucher row is read, so dsShiwake must hold at least
        ' one.
        Dim yosoShikibetsu As ZaiFwZeiritsuListData() = logicGW.GetZeiritsuList(
            UserContext, Me.Zeiritsu, Me.BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, If(dsShiwake.M_ZaiShiwakeDenpyo(0).DenpyoDate = DateTime.MinValue, yokkiToDate, dsShiwake.M_ZaiShiwakeDenpyo(0).DenpyoDate))

        ' ローカルデータをもとに消費税情報を編集する
        Return shohizeiKbnLogicGW.GetShiwakeShohizeiKbnDefaultDBLess2(UserContext, shohizeiDefaultData, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID, YosoShikibetsuShohizeiKbn,
            KanjoKamokuData, HojoKamoku, KomonsakiBumonInfo, CmmKomonsakiEarlyShohizeiInfo, yosoShikibetsu)
    End Function

    ''' <summary>
    ''' 取込データ指定
    ''' </summary>
    Private Function GetImportFilePath() As String
        Dim folderGW As New Framework.UI.ServiceGateway.FwkFolderSettingLogicGW
        Dim defaultPath As String = folderGW.GetFolderPath(UserContext, "ExportFolderPath")
        ' The initial folder is a subfolder named by the client ID under the export folder path
        ' when it exists, otherwise the export folder itself.
        Dim keKomonsakiPath As String = System.IO.Path.Combine(defaultPath, Me.UserContext.Komonsaki.KomonsakiID)
        Dim setPath As String
        If System.IO.Directory.Exists(keKomonsakiPath) Then
            setPath = keKomonsakiPath
        Else
            setPath = defaultPath
        End If

        ' Client users on a remote session get the framework dialog; everyone else gets the
        ' standard OpenFileDialog. Both use the same filter and title.
        If Me.UserContext.User.IsKomonsakiUser = True AndAlso AccessController.Instance.isRemote() = True Then
            Dim dialog1 As New Framework.UI.JalnorexOpenFileDialog
            dialog1.InitialDirectory = setPath
            dialog1.Filter = defaultPathFilter
            dialog1.Title = "取込データ指定"
            If dialog1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                Return dialog1.FileName
            End If

        Else
            Dim dialog2 As New OpenFileDialog
            dialog2.InitialDirectory = setPath
            dialog2.Filter = defaultPathFilter
            dialog2.Title = "取込データ指定"

            If dialog2.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                Return dialog2.FileName
            End If
        End If

        ' An empty string tells the caller the dialog was cancelled.
        Return String.Empty
    End Function

    ''' <summary>
    ''' Naviボタン押下時の制御
    ''' ※FWの呼び先は未改修なのでFilterはデフォルトのままにすると
    '''   一覧が空になるのでセットしている
    ''' </summary>
    Private Sub SetDataListMRowNewPotisionFilter()
        ' BillOne skips filtering, image display and the verification-mode switch altogether.
        If _serviceType = ZaiFwConst.SharedImport.ServiceType.BillOne Then
            Return
        End If
        ' The sort is set on every call, before the filter is compared. The grid then orders rows
        ' by UniqueKeyNumberForSort within each key, which ShiwakeInsert relies on.
        Me.uclShiwakeInput.ViewSort = "UniqueKey ASC, UniqueKeyNumberForSort ASC, UniqueKeyNumber ASC, UniqueKeySubNumber ASC"
        ' The filter key comes from the row currently active in dgdDataList.
        Dim uniquKey As String = dgdDataList(dgdDataList.ActiveMRowIndex, "UniqueKey").Text
        Dim newFilter As String = CreateShiwakeFilterText(uniquKey)

        ' Work runs only when the filter actually changes, so re-entering the same data-list row
        ' does not reload the image. The Finally block restores the cursor even if a step throws.
        If Me.uclShiwakeInput.ViewFilter <> newFilter Then
            Try
                Me.Cursor = Cursors.WaitCursor
                ' 仕訳フィルター設定
                Me.uclShiwakeInput.ViewFilter = newFilter

                ' ズーム画像表示
                SetZoomImage(uniquKey)

                '証憑モード制御
                If IsScreenWide AndAlso dgdDataList(dgdDataList.ActiveMRowIndex, "DataType").Text = ZaiFwConst.SharedImport.DataClass.Passbook.Value Then
                    ' Verification mode is turned on only for a wide screen combined with passbook
                    ' data.
                    Me.uclShiwakeInput.IsVerification = True
                Else
                    Me.uclShiwakeInput.IsVerification = False
                End If
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

#End Region


#Region "ロック解除"

    ''' <summary>
    ''' ロック解除
    ''' </summary>
    ''' <remarks>
    ''' 事前にロックしている取込処理及び個別データをロック解除をする
    ''' </remarks>
    Private Sub ReleaseLock()
        'ロック解除
        If Me.ServiceType <> ZaiFwConst.SharedImport.ServiceType.BillOne Then
            ' Only non-BillOne services unlock. Each distinct FileID in smartData.Accountings is
            ' collected once before the unlock call.
            If Me.smartData IsNot Nothing Then
                If smartData.Accountings.Count > 0 Then
                    Dim fileIDListForDelete As New List(Of String)
                    For Each acct In smartData.Accountings
                        If fileIDListForDelete.Contains(acct.FileID) = False Then
                            fileIDListForDelete.Add(acct.FileID)
                        End If
                    Next
                    If fileIDListForDelete.Count > 0 Then
                        Me.fintechUILogic.UnlockSmartAccountingData(Me.UserContext, Me._serviceType.ToString, selectAccuntingData, fileIDListForDelete)
                    End If
                    ' smartData is disposed only when it had accountings, but the field is cleared
                    ' below in every case.
                    smartData.Dispose()
                End If
            End If
        End If
        smartData = Nothing
    End Sub

#End Region

    ''' <summary>
    ''' 仕訳挿入処理
    ''' </summary>
    Private Sub ShiwakeInsert(ByVal isBefore As Boolean)
        ' The index and view row are captured before the grid is changed; they fix both the copy
        ' source and the final active position.
        Dim activeRowIndex As Integer = uclShiwakeInput.ActiveDataRowIndex
        Dim currentRow As C_ZaiShiwakeListInputControlUseRow = uclShiwakeInput.GetSihwakeViewRow(activeRowIndex)

        Me.uclShiwakeInput.dgdShiwakeDenpyo.SuspendLayout()
        Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False

        SyncLock Me.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse
            Dim newRow As C_ZaiShiwakeListInputControlUseRow = Me.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow()
            ' The new row starts as a full copy of the current row; keys, amounts and state are
            ' then overwritten.
            newRow.ItemArray = currentRow.ItemArray

            Dim uniquKey As String = currentRow.UniqueKey
            Dim uniqueKeyNumber As Integer = currentRow.UniqueKeyNumber
            Dim uniqueKeyNumberForSort As Integer = currentRow.UniqueKeyNumberForSort

            ' ソート番号をずらす
            Dim forSort As Integer = currentRow.UniqueKeyNumberForSort + If(isBefore, -1, 0)
            ' Sort numbers above forSort move up by one, so a slot opens for the new row. Example
            ' with current ForSort 3: inserting before gives forSort 2, the current row becomes 4
            ' and the new row takes 3. Inserting after gives forSort 3, the current row stays 3
            ' and the new row gets 4.
            For Each updataRow In Me.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(row) row.UniqueKey = uniquKey AndAlso row.UniqueKeyNumberForSort > forSort).OrderByDescending(Function(x) x.UniqueKeyNumberForSort)
                updataRow.UniqueKeyNumberForSort += 1
            Next

            newRow.UniqueKey = currentRow.UniqueKey
            ' UniqueKeyNumber is one past the highest number under the same key, so it cannot
            ' clash with an existing row; SubNumber restarts at 0.
            newRow.UniqueKeyNumber = Me.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(row) row.UniqueKey = uniquKey).Max(Function(x) x.UniqueKeyNumber) + 1
            newRow.UniqueKeySubNumber = 0

            newRow.UniqueKeyNumberForSort = uniqueKeyNumberForSort + If(isBefore, 0, 1)

            newRow.ReceiptKamokuInferenceData = currentRow.UniqueKey + "_"

            ' After the shared row initialisation, amount, summary, analysis position and
            ' debit/credit kind are cleared, so only account-type values carry over from the copy.
            Me.InitShiwakeListRow(newRow)

            newRow.SetKingakuNull()
            newRow.Tekiyo = String.Empty
            newRow.SetAnalysisPositionNull()
            newRow.StaticStatus = 80

            ' Inserting before a verified row moves its verified flag and balance onto the new row
            ' and clears them on the original.
            If isBefore = True AndAlso currentRow.IsVerification Then
                '前の行に挿入する場合、確認済なら確認と残高比較を新しい行へ移す
                newRow.IsVerification = True
                newRow.NVerificationZandaka = currentRow.NVerificationZandaka
                currentRow.IsVerification = False
                currentRow.SetVerificationZandakaNull()
            End If

            newRow.SetJiKarikashiKbnNull()

            Dim index As Integer = Me.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.IndexOf(currentRow)
            ' Sets the physical position in Rows only. An insert after goes at the current row's
            ' index, and an insert before goes one earlier when index is above 0; the displayed
            ' order follows the sort numbers.
            Me.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.InsertAt(newRow, index + If(isBefore AndAlso index > 0, -1, 0))
        End SyncLock

        ' 処理の後アクティブセルの縦位置再設定
        Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
        Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = activeRowIndex

        ' AcceptChanges marks the inserted and renumbered rows as unchanged in the table.
        Me.uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.AcceptChanges()
        Me.uclShiwakeInput.dgdShiwakeDenpyo.Controller.InitCell()

        Me.uclShiwakeInput.dgdShiwakeDenpyo.SuspendLayout()
        Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False

        ' Grid rows are refreshed from the inserted position to the end, since every row below it
        ' has shifted.
        For i As Integer = activeRowIndex + If(isBefore, 0, 1) To Me.uclShiwakeInput.dgdShiwakeDenpyo.MRows.Count - 1
            Me.uclShiwakeInput.SetMRowValue(i, True, False)
        Next

        Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
        ' The new row becomes active: the same index when inserting before, the next index when
        ' inserting after.
        Me.uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = activeRowIndex + If(isBefore, 0, 1)

        Me.uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
        Me.uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout()
        ' ResumeLayout is called twice to pair with the two SuspendLayout calls made earlier in
        ' this method.
        Me.uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout()


    End Sub

    ''' <summary>
    ''' ファンクションキーが使用無時のKeyText（当処理は制御を入れない）
    ''' </summary>
    Private Sub ClearFunction()
        ' Only the key captions are blanked; enabled states are left as they are.
        uclBaseFunction.F5KeyText = String.Empty
        uclBaseFunction.F7KeyText = String.Empty
        uclBaseFunction.SF6KeyText = String.Empty
        uclBaseFunction.SF7KeyText = String.Empty
        uclBaseFunction.SF8KeyText = String.Empty
        uclBaseFunction.SF9KeyText = String.Empty
    End Sub

    ''' <summary>
    ''' Sets the SF1 caption from UseImage: -1 disables the key, 0 offers the original image and any
    ''' other value offers the corrected one. The image then shown comes from the active journal
    ''' row, if any.
    ''' </summary>
    Private Sub SetZoomImage(ByVal uniquKey As String)
        If _serviceType = ZaiFwConst.SharedImport.ServiceType.BillOne Then
            Return
        End If
        Dim listRow As C_ZaiSharedImportDataListRow = Me.dataList.C_ZaiSharedImportDataList.FindByUniqueKey(uniquKey)
        Dim shiwakeRow As C_ZaiShiwakeListInputControlUseRow = Nothing
        If Me.uclShiwakeInput.ActiveDataRowIndex <> -1 Then
            shiwakeRow = Me.uclShiwakeInput.GetSihwakeViewRow(Me.uclShiwakeInput.ActiveDataRowIndex)
        End If
        If listRow IsNot Nothing Then
            If listRow.UseImage = -1 Then
                uclBaseFunction.SF1KeyText = ""
                uclBaseFunction.SF1Enabled = False
            Else
                If listRow.UseImage = 0 Then
                    uclBaseFunction.SF1KeyText = "元画像へ切替"
                Else
                    uclBaseFunction.SF1KeyText = "補正画像へ切替"
                End If

                uclBaseFunction.SF1Enabled = True
            End If

            ' SmartSeikyuKanri deposit and cancellation data always clear the image.
            If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri AndAlso
                (listRow.DataType = ZaiFwConst.SharedImport.DataClass.ReceivableDeposit.Value OrElse
                 listRow.DataType = ZaiFwConst.SharedImport.DataClass.DepositCancell.Value) Then
                '入金系なのでイメージは表示しない
                SetImage(Nothing, String.Empty, 1)
            Else

                ' When neither image dictionary has the key, GetImageWriteImage is called and the
                ' lookup retried once. If it still fails, the image is cleared.
                If SelectUseImage(listRow, shiwakeRow) = False Then
                    '見た時点で反映が入る可能性があるのでもう一度チェック
                    GetImageWriteImage(listRow.ImageKey)
                    If SelectUseImage(listRow, shiwakeRow) = False Then
                        SetImage(Nothing, String.Empty, 1)
                    End If
                End If
            End If
        Else
            ' A key with no data-list row clears the image.
            SetImage(Nothing, String.Empty, 1)
        End If
    End Sub

    ''' <summary>
    ''' With UseImage 0 the cut image is used when present. Otherwise, or when it is missing, the
    ''' full image is used, with the analysis position passed only when UseImage is -1. The page
    ''' defaults to 1 without a journal row. Returns False when neither dictionary holds the key.
    ''' </summary>
    Private Function SelectUseImage(ByVal dataListRow As C_ZaiSharedImportDataListRow, ByVal shiwakeRow As C_ZaiShiwakeListInputControlUseRow) As Boolean
        If dataListRow.UseImage = 0 AndAlso
        cutImageList.ContainsKey(dataListRow.ImageKey) Then
            SetImage(cutImageList(dataListRow.ImageKey), If(shiwakeRow IsNot Nothing, shiwakeRow.AnalysisPosition, String.Empty), If(shiwakeRow IsNot Nothing, shiwakeRow.ImagePageNo, 1))
            Return True
        Else
            If imageList.ContainsKey(dataListRow.ImageKey) Then
                SetImage(imageList(dataListRow.ImageKey), If(shiwakeRow IsNot Nothing AndAlso dataListRow.UseImage = -1, shiwakeRow.AnalysisPosition, String.Empty), If(shiwakeRow IsNot Nothing, shiwakeRow.ImagePageNo, 1))
                Return True
            End If
        End If

        Return False

    End Function


#End Region

End Class
