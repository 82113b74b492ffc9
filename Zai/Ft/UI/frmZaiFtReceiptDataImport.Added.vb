' Gives the receipt-import form its delegates for moving analysis-thread work onto the screen
' thread, a holder for a PDF that is still to be split, native calls for taskbar flashing and
' progress, and the handler that fills unset deposit accounts after the deposit-selection dialog.
' Progress updates go through InitTaskBer, which must leave taskbar set, and then to
' SetProgressValue scaled against analysFileMaxCount. The deposit handler shows the dialog once.
' It then walks the journal rows that share the clicked row's UniqueKey, replaces the -999
' placeholder on either side, and asks for default tax classifications only for the sides it
' filled. Last, it returns focus to the cell that raised the event.
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.MultiRow

' 領収書データ取込: 他の部品が使う型・デリゲートと、即時入金(uclShiwakeInput.FastYokin)の処理
Partial Public Class frmZaiFtReceiptDataImport

    ''' <summary>消費税区分のデフォルト設定を行う側</summary>
    Private Enum ShohizeiKbnDefaultMode
        ''' <summary>
        ''' none marks a row where neither side held the placeholder, so no tax default is requested
        ''' for it. The handler picks one of the other three values from which sides it filled.
        ''' </summary>
        none = -1
        KarikataOnly
        KashikataOnly
        KariKashi
    End Enum

    ''' <summary>解析結果を表示するデリゲート(解析スレッドから画面スレッドへ)</summary>
    Private Delegate Sub delegateSetAnalysisResult(ByVal instructData As ZaiFw2FintechAnalysisInstructData, ByVal analysisResult As ZaiFwFintechAnalysisResultModel, ByVal isSeizo As Boolean, ByVal isError As Boolean)

    ''' <summary>例外メッセージを表示するデリゲート</summary>
    Private Delegate Sub delegateShowExceptionMessage(ByVal message As String, ByVal ex As Exception)

    ''' <summary>タスクバーの進捗値を画面スレッドで設定するデリゲート</summary>
    Private Delegate Sub SetTaskbarProgressValueCallBack(ByVal value As Integer)

    ''' <summary>解析スレッドから画面スレッドで実行する処理(引数なし)</summary>
    Private Delegate Sub SetCallback()

    ''' <summary>未分割のPDFファイルと、分割を始める頁</summary>
    Private Class PdfImageData
        Public Property Path As String
        Public Property MinPage As Integer
    End Class

    ''' <summary>FlashWindowEx に渡す構造体</summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure FLASHWINFO
        ''' <summary>
        ''' The native call reads these fields in declaration order, which Sequential layout keeps.
        ''' cbSize must carry the marshalled size of the structure before the call.
        ''' </summary>
        Public cbSize As UInteger
        Public hwnd As IntPtr
        Public dwFlags As UInteger
        Public uCount As UInteger
        Public dwTimeout As UInteger
    End Structure

    ''' <summary>
    ''' タスクバーのボタンを点滅させる(FlashWindowExNative)。user32 の無い環境(Mono)では何もしない。
    ''' </summary>
    Private Shared Function FlashWindowEx(ByRef pwfi As FLASHWINFO) As Boolean
        ' A missing user32 library or entry point is swallowed, so the caller just gets False. Any
        ' other exception still propagates.
        Try
            Return FlashWindowExNative(pwfi)
        Catch ex As DllNotFoundException
        Catch ex As EntryPointNotFoundException
        End Try
        Return False
    End Function

    ''' <summary>タスクバーの進捗表示の状態(ITaskbarList3.SetProgressState)</summary>
    Private Enum TBPFLAG
        ''' <summary>
        ''' These are bit values of the shell's progress states; NOPROGRESS removes the indicator.
        ''' </summary>
        NOPROGRESS = 0
        INDETERMINATE = &H1
        NORMAL = &H2
        [ERROR] = &H4
        PAUSED = &H8
    End Enum

    ''' <summary>タスクバーの進捗表示(シェルの ITaskbarList3)</summary>
    <ComImport(), Guid("ea1afb91-9e28-4b86-90e9-9e9f8a5eefaf"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
    Private Interface ITaskbarProgressController
        ''' <summary>
        ''' An InterfaceIsIUnknown interface dispatches by vtable slot, so these members must keep
        ''' the exact order of the native interface, with the inherited base methods first.
        ''' Reordering or dropping one would call the wrong native method.
        ''' </summary>
        Sub HrInit()
        Sub AddTab(ByVal hwnd As IntPtr)
        Sub DeleteTab(ByVal hwnd As IntPtr)
        Sub ActivateTab(ByVal hwnd As IntPtr)
        Sub SetActiveAlt(ByVal hwnd As IntPtr)
        Sub MarkFullscreenWindow(ByVal hwnd As IntPtr, <MarshalAs(UnmanagedType.Bool)> ByVal fFullscreen As Boolean)
        Sub SetProgressValue(ByVal hwnd As IntPtr, ByVal ullCompleted As ULong, ByVal ullTotal As ULong)
        Sub SetProgressState(ByVal hwnd As IntPtr, ByVal tbpFlags As TBPFLAG)
    End Interface

    ''' <summary>シェルの TaskbarList (CLSID_TaskbarList)</summary>
    <ComImport(), Guid("56fdf344-fd6d-11d0-958a-006097c9a090"), ClassInterface(ClassInterfaceType.None)>
    Private Class TaskbarInstance
    End Class

    ''' <summary>
    ''' タスクバーに解析の進捗を表示します(SetTaskbarProgressValue から画面スレッドで呼ばれます)。
    ''' </summary>
    Private Sub SetTaskbarProgressValueFunc(ByVal value As Integer)
        ' InitTaskBer is called on every update and is expected to create taskbar on first use;
        ' while taskbar stays Nothing, nothing is shown. The completed value is clamped at 0 and
        ' the total at 1, so value 3 with analysFileMaxCount 0 is sent as 3 of 1, and a negative
        ' value is sent as 0.
        Try
            InitTaskBer()
            If taskbar IsNot Nothing Then
                taskbar.SetProgressValue(MenuHandle, CULng(Math.Max(value, 0)), CULng(Math.Max(analysFileMaxCount, 1)))
            End If
        Catch ex As Exception
            '一括解析時以外はIntPtr.Zero となるため無視
        End Try
    End Sub

    ''' <summary>
    ''' 即時入金: 預金科目が未設定(-999)の仕訳に、預金選択画面で選んだ科目・補助を設定し、
    ''' 設定した側の消費税区分をデフォルト設定します。キャンセル時は未設定科目を 0 に戻します。
    ''' </summary>
    Private Sub uclShiwakeInput_FastYokin(ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, ByVal CellKey As String) _
    Handles uclShiwakeInput.FastYokin
        ' Any exception from the dialog, the grid or the tax lookups ends in the outer Catch and
        ' is shown as a message. Rows updated before the failure keep their new values.
        Try
            ' Kamokurow and Hojorow are read from the dialog inside this Using block, so they must
            ' be used before the dialog is disposed.
            Using yokinScr As New frmZaiFtDepositInput

                '初期値設定
                Dim dfMappingRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow =
                        receiptImportData.FintechMappingReceiptData.M_ZaiSharedImportMapping.FirstOrDefault(Function(m) m.DefaultSiwakeType = 4)
                If dfMappingRow IsNot Nothing Then
                    yokinScr.DefaultKamokuNaibuID = dfMappingRow.KamokuNaibuID
                    yokinScr.DefaultHojoNaibuID = If(dfMappingRow.IsHojoNaibuIDNull(), -1, dfMappingRow.HojoNaibuID)
                End If

                'イメージ設定
                If Not row.IsPathNull AndAlso row.Path <> String.Empty Then
                    yokinScr.DepositImage(row.Path)
                End If

                ' Only OK counts as a choice. Any other result takes the cancel path, which turns
                ' -999 back into 0.
                Dim isUsed As Boolean = (FormController.Instance.ShowDialog(yokinScr, Me, Nothing) = DialogResult.OK)

                ' Layout and redraw are suspended while many cells change. The Finally below
                ' restores both even when a row update throws.
                uclShiwakeInput.dgdShiwakeDenpyo.SuspendLayout()
                uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False
                Try
                    Me.Cursor = Cursors.WaitCursor

                    For Each dataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow In uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows
                        ' Every row whose UniqueKey equals the clicked row's key is processed, so
                        ' rows sharing that key are all updated by one selection.
                        If dataRow.UniqueKey <> row.UniqueKey Then Continue For

                        If Not isUsed Then
                            '選択されなかった場合は未設定科目IDを0に戻す
                            If dataRow.KariKamokuNaibuID = -999 Then dataRow.KariKamokuNaibuID = 0
                            If dataRow.KashiKamokuNaibuID = -999 Then dataRow.KashiKamokuNaibuID = 0
                            Continue For
                        End If

                        ' mode records which sides held -999: the debit side alone gives
                        ' KarikataOnly, the credit side alone KashikataOnly, and both give
                        ' KariKashi. A row where neither side held it stays none and is skipped.
                        Dim mode As ShohizeiKbnDefaultMode = ShohizeiKbnDefaultMode.none

                        '預金科目、補助科目設定
                        If dataRow.KariKamokuNaibuID = -999 Then
                            dataRow.KariKamokuNaibuID = yokinScr.Kamokurow.KamokuNaibuID
                            dataRow.KariKamokuCode = yokinScr.Kamokurow.KamokuCodeChar.Trim
                            dataRow.KariKamokuName = yokinScr.Kamokurow.HyojiName
                            dataRow.KariHojoShiyoKbn = yokinScr.Kamokurow.HojoShiyoKbn
                            dataRow.KariSpaceHojoShiyoKbn = yokinScr.Kamokurow.SpaceHojoShiyoKbn
                            dataRow.KariBumonShiyoKbn = yokinScr.Kamokurow.BumonShiyoKbn
                            dataRow.KariProjectShiyoKbn = yokinScr.Kamokurow.ProjectShiyoKbn
                            ' When no sub-account was chosen, the row's existing sub-account
                            ' fields are left as they were.
                            If yokinScr.Hojorow IsNot Nothing Then
                                dataRow.KariHojoNaibuID = yokinScr.Hojorow.HojoNaibuID
                                dataRow.KariHojoCode = yokinScr.Hojorow.HojoCode
                                dataRow.KariHojoName = yokinScr.Hojorow.HyojiName
                            End If
                            mode = ShohizeiKbnDefaultMode.KarikataOnly
                        End If

                        If dataRow.KashiKamokuNaibuID = -999 Then
                            dataRow.KashiKamokuNaibuID = yokinScr.Kamokurow.KamokuNaibuID
                            dataRow.KashiKamokuCode = yokinScr.Kamokurow.KamokuCodeChar.Trim
                            dataRow.KashiKamokuName = yokinScr.Kamokurow.HyojiName
                            dataRow.KashiHojoShiyoKbn = yokinScr.Kamokurow.HojoShiyoKbn
                            dataRow.KashiSpaceHojoShiyoKbn = yokinScr.Kamokurow.SpaceHojoShiyoKbn
                            dataRow.KashiBumonShiyoKbn = yokinScr.Kamokurow.BumonShiyoKbn
                            dataRow.KashiProjectShiyoKbn = yokinScr.Kamokurow.ProjectShiyoKbn
                            If yokinScr.Hojorow IsNot Nothing Then
                                dataRow.KashiHojoNaibuID = yokinScr.Hojorow.HojoNaibuID
                                dataRow.KashiHojoCode = yokinScr.Hojorow.HojoCode
                                dataRow.KashiHojoName = yokinScr.Hojorow.HyojiName
                            End If
                            ' If the debit side was filled just above, mode goes from KarikataOnly
                            ' to KariKashi; if it was not, it goes from none to KashikataOnly.
                            mode = If(mode = ShohizeiKbnDefaultMode.none, ShohizeiKbnDefaultMode.KashikataOnly, ShohizeiKbnDefaultMode.KariKashi)
                        End If

                        If mode = ShohizeiKbnDefaultMode.none Then Continue For

                        '消費税区分のデフォルト設定(仕訳1行の伝票で問い合わせる)
                        Dim denpyoDate As Date = If(dataRow.DenpyoDate = Nothing, yokkiToDate, dataRow.DenpyoDate)
                        ' A one-line voucher is built in a new dataset only to ask for tax
                        ' defaults; it is not put into the screen's data. The row is added to its
                        ' table before its remaining fields are set.
                        Dim denpyoData As New ZaiShiwakeDenpyoData
                        Dim denpyoRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = denpyoData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
                        denpyoRow.JimushoID = UserContext.JimushoID
                        denpyoRow.NaibuID = UserContext.Komonsaki.NaibuID
                        denpyoRow.SerialNumber = 0
                        denpyoData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(denpyoRow)
                        denpyoRow.DenpyoDate = denpyoDate
                        denpyoRow.KariKamokuNaibuID = dataRow.KariKamokuNaibuID
                        denpyoRow.KariHojoNaibuID = dataRow.KariHojoNaibuID
                        denpyoRow.KariBumonNaibuID = dataRow.KariBumonNaibuID
                        denpyoRow.KashiKamokuNaibuID = dataRow.KashiKamokuNaibuID
                        denpyoRow.KashiHojoNaibuID = dataRow.KashiHojoNaibuID
                        denpyoRow.KashiBumonNaibuID = dataRow.KashiBumonNaibuID
                        denpyoRow.Kingaku = dataRow.Kingaku

                        ' Tax rates and request classifications depend on the voucher date, so
                        ' both are fetched again for each row inside the loop.
                        Dim zeiritsuDatas As ZaiFwZeiritsuListData() = (New ZaiFwShohizeiKbnLogicGW).GetZeiritsuList(UserContext, Zeiritsu, BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, denpyoDate)
                        Dim seikyuLists = seikyuLogicGW.GetSeikyuKbn(UserContext, denpyoDate, True, True)
                        ' The defaults come back for both sides, but only the sides filled in this
                        ' pass are copied below.
                        Dim shohiSet As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(denpyoData, zeiritsuDatas)

                        If mode = ShohizeiKbnDefaultMode.KariKashi OrElse mode = ShohizeiKbnDefaultMode.KarikataOnly Then
                            dataRow.KariInputKbn = shohiSet.KariInputKbn
                            dataRow.KariZeiritsuKbn = shohiSet.KariZeiritsuKbn
                            dataRow.KariKazeiKbn = shohiSet.KariKazeiKbn
                            dataRow.KariSeikyuKbn = shohiSet.KariSeikyuKbn
                            ' The debit side is marked by True. CType gives the Nothing mapping
                            ' row its declared type, so the call binds to that parameter type.
                            ZaiFtUiUtil.SetMappinfShohizeiData(UserContext, True, CType(Nothing, ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow), dataRow, uclShiwakeInput.InvoiceKeikasochiFrom, uclShiwakeInput.InvoiceKeikasochiTo, KazeiKbn, seikyuLists, uclShiwakeInput.SeikyuDataMaster)
                        End If
                        If mode = ShohizeiKbnDefaultMode.KariKashi OrElse mode = ShohizeiKbnDefaultMode.KashikataOnly Then
                            dataRow.KashiInputKbn = shohiSet.KashiInputKbn
                            dataRow.KashiZeiritsuKbn = shohiSet.KashiZeiritsuKbn
                            dataRow.KashiKazeiKbn = shohiSet.KashiKazeiKbn
                            dataRow.KashiSeikyuKbn = shohiSet.KashiSeikyuKbn
                            ZaiFtUiUtil.SetMappinfShohizeiData(UserContext, False, CType(Nothing, ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow), dataRow, uclShiwakeInput.InvoiceKeikasochiFrom, uclShiwakeInput.InvoiceKeikasochiTo, KazeiKbn, seikyuLists, uclShiwakeInput.SeikyuDataMaster)
                        End If
                    Next

                    ' SetAllValue runs once, after all rows are changed, and only when a deposit
                    ' was chosen.
                    If isUsed Then
                        '消費税表示項目を再設定する
                        uclShiwakeInput.SetAllValue()
                    End If
                Finally
                    Me.Cursor = Cursors.Default
                    uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
                    uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout()
                End Try

                '起動した入力セルにアクティブを戻す
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = CellKey
                ' The cell that raised the event is made active again, and the ClearAndEdit key
                ' action is then applied to it.
                uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.ClearAndEdit)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("預金科目選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

End Class
