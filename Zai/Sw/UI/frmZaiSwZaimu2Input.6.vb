' Loads a chosen, new or dictionary-cited voucher row into the single-voucher input area, writes
' deletions, restorations, additions and edits back to the in-memory voucher table, and rebuilds
' the function-key bar. ShowInputAreaByIndex sets the input mode (Insert, Add, Edit or Reference)
' from the index, the grid view and any pending citation rows. It then shows the row, handles the
' receipt image and fixed copies, and refreshes keys and colours. Each write method snapshots the
' row before changing it and passes before and after copies to ReCalcZandaPopup. It then sends the
' whole voucher dataset to a logic gateway, stores the returned dataset back on the form and sets
' IsAddedBunsan. InitFunctionKey reads the mode, current voucher, selected months, row count and
' focused control, so it only gives correct keys after the mode and row have been settled.
#Region "Imports"


Imports Infragistics.Win.UltraWinEditors
Imports GrapeCity.Win.Input

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

#End Region

Partial Public Class frmZaiSwZaimu2Input
    Inherits frmZaiSwZaimu2InputBase

    ''' <summary>
    ''' The index is a position in ShiwakeDataView. For example, with 5 rows, index 2 loads the
    ''' third row in Edit or Reference mode. Index 5 gives a blank row in Add mode with
    ''' CurrentDenpyoIndex 5, but only when the guard below is skipped. isInsertMode always gives a
    ''' blank row in Insert mode at the given index. isInyoSkip is only passed on to the dictionary
    ''' conversion.
    ''' </summary>
    Protected Overrides Sub ShowInputAreaByIndex(ByVal index As Integer, _
                                       Optional ByVal isInsertMode As Boolean = False, _
                                       Optional ByVal isCloseReciptImage As Boolean = True, _
                                       Optional ByVal isInyoSkip As Boolean = False)

        ' Records whether image display is switched on in basic info before the area changes. When
        ' it is off, any open receipt image is closed now if the caller allows it. When it is on,
        ' the choice waits until the new voucher is known below.
        Dim currentImageDisplay As Boolean = False
        If Me.BasicInfoData.M_ZaiBasicInfo(0).IsImageDisplay = True Then
            currentImageDisplay = True

        Else
            If isCloseReciptImage = True Then
                Me.CloseReciptImage() '仕訳読込画像表示
            End If
        End If

        '未確定月の中に含まれている場合、一覧に表示されていない歯抜け領域の伝票を修正するケースがあるため
        '歯抜け領域が存在した場合はこの処理をスルーする
        If IsSelectedNoKakuteiTsuki() = False Then
            ' Insert mode may target the position just past the last row, so only non-insert calls
            ' leave early when the index is outside the view. For example, with 3 rows, index 3
            ' exits here unless inserting.
            If isInsertMode = True Then
            Else
                'DataGrid上の先頭行の場合、index = 0
                If ShiwakeDataView.Count <= index Then Exit Sub
            End If
        End If


        ' Recomputed on every call. It is true while ShiwakeJishoMeisai still holds rows to cite,
        ' and then the voucher comes from the dictionary instead of the grid.
        JishoInyoKbn = False

        If Not ShiwakeJishoMeisai Is Nothing Then
            If 0 < ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Count Then
                JishoInyoKbn = True
            End If
        End If

        Dim selectedRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        If JishoInyoKbn = True Then
            ' While citing, the mode is not changed. Insert mode keeps the requested position, and
            ' any other mode places the cited voucher after the last grid row.
            If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert Then
                Me.CurrentDenpyoIndex = index
            Else
                Me.CurrentDenpyoIndex = Me.ShiwakeDataView.Count
            End If

            ' The banner that follows counts the position as JishoInyoMaxRecodCount minus the
            ' remaining rows plus one. For example, a maximum of 4 with 3 rows left shows " 2/ 4".
            ' The cited row is removed only near the end of this method, so it is still counted
            ' here.
            selectedRow = ConvertJishoMeisaiToTannitsuRow(NullReplace.NInt(txtDenpyoNumber.CalculateValue), Me.CurrentShiwakeDenpyo, isInyoSkip)

            '仕訳辞書・自動仕訳の適用時
            Me.ShowInfoPanel(String.Format("≪仕訳引用中：{0,2}/{1,2}≫", Me.JishoInyoMaxRecodCount - (Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count) + 1, Me.JishoInyoMaxRecodCount), -1, False, False)
        Else
            ' Without citation, the mode comes from isInsertMode first and then from whether the
            ' index falls past the end of the view.
            If isInsertMode = True Then
                Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert
                Me.CurrentDenpyoIndex = index

                selectedRow = Me.NewTannitsuDenpyoRow()

            ElseIf ShiwakeDataView.Count <= index Then
                Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add
                Me.CurrentDenpyoIndex = Me.ShiwakeDataView.Count

                selectedRow = Me.NewTannitsuDenpyoRow()

            Else
                ' The row is taken from the view itself rather than copied, so later writes go
                ' straight into the table row. IsReferenceDenpyo decides whether it opens
                ' read-only (Reference) or editable (Edit).
                selectedRow = DirectCast(Me.ShiwakeDataView.Item(index).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

                If Me.IsReferenceDenpyo(selectedRow) = True Then
                    Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Reference
                Else
                    Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Edit
                End If
                Me.CurrentDenpyoIndex = index
            End If
        End If

        ' The dictionary and stacker panels are closed only when not citing. If focus sits in one
        ' of them, it moves to the first input control first, so a hidden control is not left
        ' holding focus.
        If CType(Me.pnlShiwakeJisho, System.Windows.Forms.Control).Visible = True _
        OrElse (CType(Me.pnlShiwakeStacker, System.Windows.Forms.Control).Visible = True) Then
            If Me.JishoInyoKbn = False Then
                If Me.ActiveControl Is Me.uclShiwakeJisho _
                OrElse Me.ActiveControl Is Me.uclShiwakeStackerEditor Then
                    Me.SelectFirstInputControl()
                End If

                CType(Me.pnlShiwakeJisho, System.Windows.Forms.Control).Visible = False
                CType(Me.pnlShiwakeStacker, System.Windows.Forms.Control).Visible = False
            End If
        End If

        '選択した伝票を入力領域に表示する
        Me.ShowInputAreaTannitsuDenpyo(selectedRow)

        Me.epdImage.Clear() '初期化

        ' The receipt image is shown only when image display was on, a current voucher exists, and
        ' its additional info is an evidence image other than the excluded CSV InfoType. Every
        ' other path closes the image, but only when isCloseReciptImage is true.
        If currentImageDisplay = True Then
            If Not Me.CurrentShiwakeDenpyo Is Nothing Then
                Dim info As AdditionalInfoResult = GetAdditionalInfoType(Me.CurrentShiwakeDenpyo.SerialNumber)

                '「補助情報あり区分」かつ、「補助情報区分」が「1：証憑」の場合
                If info.IsEvidenceImage = True AndAlso info.InfoType <> AdditionalInfoType.BillOneCSV Then
                    Me.ShowReciptImage(Me.CurrentShiwakeDenpyo.SerialNumber, Me.lblAdditionalInfoInput, True)
                Else
                    If isCloseReciptImage = True Then
                        Me.CloseReciptImage() '仕訳読込画像表示
                    End If
                End If
            Else
                If isCloseReciptImage = True Then
                    Me.CloseReciptImage() '仕訳読込画像表示
                End If
            End If
        Else
            If isCloseReciptImage = True Then
                Me.CloseReciptImage() '仕訳読込画像表示
            End If
        End If

        ' Fixed-item copying applies only to new vouchers (Add or Insert), and is skipped while
        ' citing so that values taken from the dictionary are not overwritten.
        If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add _
        OrElse Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert Then
            '仕訳辞書・自動仕訳の適用中は固定転記を行わない
            If Me.JishoInyoKbn = False Then
                '固定転記と前画面からの転記
                Me.FixCopyAll()
            End If
        End If

        ' Called twice with the debit and credit tax classes swapped, so that the summary text is
        ' checked with each side taken as the primary one.
        If JishoInyoKbn = True Then
            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))
            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue), NullReplace.NInt(Me.uclKariKazeiKbn.DBValue))
        End If

        '一月のみの場合、ヘッダの月をデフォルトセット
        If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add _
            AndAlso Me.GetsujiSelector1.GetSelectedCount = 1 _
            AndAlso Me.CurrentDenpyoIndex = 0 Then

            ' Only for the first new voucher in Add mode with exactly one month selected. The
            ' header month then defaults to FromTsuki, unless a cited row has already supplied the
            ' date.
            If Me.JishoInyoKbn = False Then
                Me.txtDenpyoDateMonth.Value = Me.FromTsuki
            End If

        End If

        ' These refreshes run only after the mode, index and row are settled. InitFunctionKey and
        ' the read-only, tax, amount and colour settings all read CurrentInputAreaMode and the
        ' displayed voucher.
        Me.ValidatedDenpyoDate(False, False)

        Me.InitFunctionKey()

        'ズームウィンドウで使用している
        Me.SetReadOnlyInputArea()

        Me.SetShohizeiInputArea()
        Me.KingakuAreaControl(True)
        Me.SetColorInputArea()

        If Me.JishoInyoKbn = True Then

            ' The cited row is always the first row of the dictionary table. The invoice check
            ' runs only when that row has an invoice number and at least one side's tax class has
            ' SeikyuYukoKbn "1".
            Dim targetJisho As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0)
            If targetJisho.IsInvoiceNumberNull() = False Then
                Dim checkKariInvoice As Boolean = Me.uclKariKazeiKbn.GetSelectRow IsNot Nothing AndAlso Me.uclKariKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1"
                Dim checkKashiInvoice As Boolean = Me.uclKashiKazeiKbn.GetSelectRow IsNot Nothing AndAlso Me.uclKashiKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1"
                If checkKariInvoice = True OrElse checkKashiInvoice = True Then
                    Dim wkInvoiceResult As Fw.UI.frmZaiFwShiwakeInputBase.WebInvoiceNumberResult = Me.CheckWebInvoiceNumber(targetJisho.InvoiceNumber, Me.ValidDate, False)
                    ' Picks the registered partner whose code appears in the invoice check's
                    ' matching list, taking the lowest ImplantPriority first. FirstOrDefault
                    ' yields Nothing when none match, and that Nothing is passed on unchanged.
                    Dim wkTorihikisakiData As CmmTorihikisakiData.M_CmmTorihikisakiRow = Me.TorihikisakiData.M_CmmTorihikisaki.Where(Function(x) wkInvoiceResult.AppropriatelyTorihikisakiCodeList.Contains(x.TorihikisakiCode) = True).OrderBy(Function(x) x.ImplantPriority).FirstOrDefault
                    Me.CheckShiwakeInvoice(targetJisho.InvoiceNumber, checkKariInvoice, checkKashiInvoice, wkTorihikisakiData, wkInvoiceResult)
                End If
            End If
            ' Once applied, the cited row is dropped. When the last one goes, the table is
            ' disposed and cleared, so the next call finds JishoInyoKbn false and returns to
            ' normal grid display.
            ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.RemoveV_ZaiShiwakeJishoMeisaiRow(targetJisho)
            If ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Count = 0 Then
                ShiwakeJishoMeisai.Dispose()
                ShiwakeJishoMeisai = Nothing
            End If
        End If

        '2015.11.02 Add ST外23153
        Me.SetActiveControlBackColor()

        '2016.07.25 摘要部の仕訳辞書利用時の辞書部の表示切り替え処理
        If Me.IsUseShiwakeJisho AndAlso JishoInyoKbn = False Then
            ' After loading, the dictionary panel is shown only when dictionary use is on and no
            ' citation is in progress.
            CType(Me.pnlShiwakeJisho, System.Windows.Forms.Control).Visible = True
        Else
            CType(Me.pnlShiwakeJisho, System.Windows.Forms.Control).Visible = False
        End If

        '2020.01.16 インボイス特例が反映されていなかった為対応
        If Me.uclTekiyo.IsShowGuide = True AndAlso Me.CurrentImplantGuide IsNot Nothing AndAlso TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideRensoTekiyo Then
            ' Runs only while the summary guide is open and the current guide is the
            ' associative-summary type. IsInvoiceTokurei follows the SEIKYU_KEIKAKBN control
            ' check, and the guide is redrawn only when the flag actually changes.
            If CheckSeikyuKbnControlKbn(SeikyuControlKbn.SEIKYU_KEIKAKBN) = True Then
                If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                    Me.RensoTekiyoGuide.ShowGuide()
                End If
            ElseIf Me.RensoTekiyoGuide.IsInvoiceTokurei = True Then
                Me.RensoTekiyoGuide.IsInvoiceTokurei = False
                Me.RensoTekiyoGuide.ShowGuide()
            End If
        End If

        ' MaeTekiyo receives the previous voucher's summary for every position after the first. At
        ' index 0 there is no predecessor, so it is set to empty.
        If 0 < Me.CurrentDenpyoIndex Then
            Me.uclTekiyo.MaeTekiyo = Me.PreShiwakeDenpyo.Tekiyo

        Else
            Me.uclTekiyo.MaeTekiyo = String.Empty

        End If

    End Sub

    ''' <summary>
    ''' Deletion is logical. The row stays in the table with DeleteKbn true, display name "削" and
    ''' ActionKbn "2", and RecoveryShiwakeDenpyo can undo it. When targetRow is Nothing, the current
    ''' voucher is used.
    ''' </summary>
    Private Sub DeleteShiwakeDenpyo(Optional ByVal targetRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing)
        Dim selectedRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        If targetRow Is Nothing Then
            selectedRow = CurrentShiwakeDenpyo
        Else
            selectedRow = targetRow
        End If

        ' The snapshot is a new row from a separate, new dataset. Copying ItemArray gives it the
        ' pre-change values, so changes made to selectedRow afterwards do not reach it.
        Dim oldDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = New CZaiTannitsuInfoData() _
                .C_ZaiTannitsuInfo _
                .NewC_ZaiTannitsuInfoRow()

        oldDenpyo.ItemArray = selectedRow.ItemArray


        'UIでの削除区分・操作区分・処理区分
        selectedRow.DeleteKbn = True
        selectedRow.DeleteKbnName = "削"
        selectedRow.ActionKbn = "2"

        'UIでの処理区分
        If Me.MainInputKbn = True OrElse Me.SubInputKbn = True Then
            ' All four write methods use the same rule: SakuseiKbn is "0" when main or sub input
            ' is active and "1" otherwise.
            selectedRow.SakuseiKbn = "0"
        Else
            selectedRow.SakuseiKbn = "1"
        End If

        ' KoshinKbn is filled only when it is null, so an existing value is kept. Existing rows
        ' get "1" here and in the restore and update paths, while AddInputDenpyo gives new rows
        ' "0".
        If selectedRow.IsKoshinKbnNull = True Then
            selectedRow.KoshinKbn = "1"
        End If

        '残高確認のための仮の詳解明細
        Dim titmp As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
                = New CZaiTannitsuInfoData() _
                .C_ZaiTannitsuInfo _
                .NewC_ZaiTannitsuInfoRow()

        ' Post-change copy. ReCalcZandaPopup receives the old and new values and compares them for
        ' the balance check.
        titmp.ItemArray = selectedRow.ItemArray

        Me.ReCalcZandaPopup(oldDenpyo, titmp)


        ' The row already exists in the table, so the dataset goes through the edit gateway call
        ' rather than the add call.
        Me.CallEntryTempTannitsuInfoEditData()
    End Sub

    ''' <summary>
    ''' Undoes DeleteShiwakeDenpyo. The row returns to ActionKbn "1", which is the same value an
    ''' ordinary edit sets, and its delete display name is nulled.
    ''' </summary>
    Private Sub RecoveryShiwakeDenpyo(Optional ByVal targetRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing)
        Dim selectedRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        If targetRow Is Nothing Then
            selectedRow = CurrentShiwakeDenpyo
        Else
            selectedRow = targetRow
        End If

        Dim oldDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = New CZaiTannitsuInfoData() _
                .C_ZaiTannitsuInfo _
                .NewC_ZaiTannitsuInfoRow()

        oldDenpyo.ItemArray = selectedRow.ItemArray


        'UIでの削除区分・操作区分・処理区分
        selectedRow.DeleteKbn = False
        selectedRow.SetDeleteKbnNameNull()
        selectedRow.ActionKbn = "1"

        'UIでの処理区分
        If Me.MainInputKbn = True OrElse Me.SubInputKbn = True Then
            selectedRow.SakuseiKbn = "0"
        Else
            selectedRow.SakuseiKbn = "1"
        End If

        If selectedRow.IsKoshinKbnNull = True Then
            selectedRow.KoshinKbn = "1"
        End If

        '残高確認のための仮の詳解明細
        Dim titmp As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
                = New CZaiTannitsuInfoData() _
                .C_ZaiTannitsuInfo _
                .NewC_ZaiTannitsuInfoRow()

        titmp.ItemArray = selectedRow.ItemArray

        Me.ReCalcZandaPopup(oldDenpyo, titmp)


        Me.CallEntryTempTannitsuInfoEditData()
    End Sub

    ''' <summary>
    ''' Builds a new voucher row from the input area. SerialNumber is the table maximum plus one,
    ''' for example 41 gives 42. TanitsuUIKanriID is GetMaxTannitsuUIKanriID plus one. The row is
    ''' created from the shared table but only enters it in the Add or Insert branch below.
    ''' </summary>
    Private Sub AddInputDenpyo()
        Dim newRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo _
                    .NewC_ZaiTannitsuInfoRow()

        newRow.JimushoID = Me.UserContext.JimushoID
        newRow.NaibuID = Me.UserContext.Komonsaki.NaibuID

        'SerialNumber設定
        newRow.SerialNumber = NullReplace.NInt(Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("Max(SerialNumber)", "")) + 1

        'TanitsuUIKanriID設定
        newRow.TanitsuUIKanriID = Me.GetMaxTannitsuUIKanriID + 1

        newRow.DeleteKbn = False
        newRow.SetDeleteKbnNameNull()
        newRow.ActionKbn = "0"
        '2019.10.15 Add Start 軽減税率対応

        newRow.InputStyleKbn = "0"
        '2019.10.15 Add End 軽減税率対応

        newRow.ModeKbn = "0"

        'UIでの処理区分
        If Me.MainInputKbn = True OrElse Me.SubInputKbn = True Then
            newRow.SakuseiKbn = "0"
        Else
            newRow.SakuseiKbn = "1"
        End If


        If newRow.IsKoshinKbnNull Then
            newRow.KoshinKbn = "0"
        End If

        '入力データを転記する
        newRow = Me.GetInputAreaTannitsuDenpyo(newRow)

        'Add 2011.02.15 順序番号の採番
        If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add Then

            ' In Add mode the row is appended at the end and numbering is requested from sort
            ' number 0. The gateway returns a new interface dataset that replaces the form's one,
            ' so references to the old ShiwakeInterfaceData no longer match it.
            Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(newRow)

            Dim logicGW As ZaiSwShiwakeInputLogicGW = New ZaiSwShiwakeInputLogicGW()

            Me.ShiwakeInterfaceData = logicGW.GetInputOrderNumberingDBLess( _
                     Me.UserContext, _
                     CInt(Me.KiKbn), _
                     0, _
                     Me.ShiwakeInterfaceData, _
                     Me.jigyoNendoData, _
                     Me.BunsanMaxInputSortNumber)

        ElseIf CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert Then

            'Eidt 順序番号の採番
            Dim currentSortNumber As Integer = Me.CurrentShiwakeDenpyo.InputSortNumber

            ' The current voucher's sort number is read before the insert. The new row then takes
            ' the current voucher's table position, found by its TanitsuUIKanriID, which pushes
            ' that voucher down one place. Numbering is then requested from that sort number.
            Dim targetIndex As Integer = Me.GetTannitsuDenpyoIndex(Me.CurrentShiwakeDenpyo.TanitsuUIKanriID)
            Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Rows.InsertAt(newRow, targetIndex)

            Dim logicGW As ZaiSwShiwakeInputLogicGW = New ZaiSwShiwakeInputLogicGW()

            Me.ShiwakeInterfaceData = logicGW.GetInputOrderNumberingDBLess( _
                     Me.UserContext, _
                     CInt(Me.KiKbn), _
                     currentSortNumber, _
                     Me.ShiwakeInterfaceData, _
                     Me.jigyoNendoData, _
                     Me.BunsanMaxInputSortNumber)
        End If


        '残高確認のための仮の詳解明細
        Dim titmp As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = New CZaiTannitsuInfoData() _
                    .C_ZaiTannitsuInfo _
                    .NewC_ZaiTannitsuInfoRow()

        titmp.ItemArray = newRow.ItemArray

        ' A new voucher has no prior state, so Nothing is passed as the old side of the balance
        ' recalculation.
        Me.ReCalcZandaPopup(Nothing, titmp)

        'dbless文の呼び出し
        Me.CallEntryTempTannitsuInfoAddData()

    End Sub

    ''' <summary>
    ''' Writes the input area into the current voucher row itself. Editing a deleted voucher
    ''' restores it (DeleteKbn false, name nulled). isFusenOnly is only forwarded to the edit
    ''' gateway call.
    ''' </summary>
    Private Sub UpdateInputDenpyo(Optional ByVal isFusenOnly As Boolean = False)
        Dim editRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeDenpyo

        Dim oldDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = New CZaiTannitsuInfoData() _
                .C_ZaiTannitsuInfo _
                .NewC_ZaiTannitsuInfoRow()

        oldDenpyo.ItemArray = editRow.ItemArray


        'UIでの削除区分・操作区分
        If editRow.DeleteKbn = True Then
            editRow.DeleteKbn = False
            editRow.SetDeleteKbnNameNull()

        End If

        editRow.ActionKbn = "1"

        'UIでの処理区分
        If Me.MainInputKbn = True OrElse Me.SubInputKbn = True Then
            editRow.SakuseiKbn = "0"
        Else
            editRow.SakuseiKbn = "1"
        End If

        If editRow.IsKoshinKbnNull = True Then
            editRow.KoshinKbn = "1"
        End If

        '入力データを転記する
        editRow = Me.GetInputAreaTannitsuDenpyo(editRow)

        '残高確認のための仮の詳解明細
        Dim titmp As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = New CZaiTannitsuInfoData() _
                    .C_ZaiTannitsuInfo _
                    .NewC_ZaiTannitsuInfoRow()

        titmp.ItemArray = editRow.ItemArray

        Me.ReCalcZandaPopup(oldDenpyo, titmp)


        'dbless文の呼び出し
        Me.CallEntryTempTannitsuInfoEditData(isFusenOnly)

    End Sub

    ''' <summary>
    ''' Looks up the fiscal-year bounds for KiKbn. If no entry matches, both dates keep the default
    ''' Date value. The gateway also receives the combined main-or-sub input flag and the multi-user
    ''' setting, and its returned dataset replaces TannitsuInfoDs.
    ''' </summary>
    Private Sub CallEntryTempTannitsuInfoAddData()

        Dim fromJigyoNendo As Date
        Dim toJigyoNendo As Date

        For Each jndData As ZaiFw6JigyoNendoData In Me.jigyoNendoData
            If jndData.KiKbn = Me.KiKbn Then
                fromJigyoNendo = jndData.FromJigyoNendo
                toJigyoNendo = jndData.ToJigyoNendo
                Exit For
            End If
        Next

        Dim logic As ZaiSwSuitochoLogicGW _
                = New ZaiSwSuitochoLogicGW

        Me.ShiwakeInterfaceData.TannitsuInfoDs _
                = logic.EntryTempTannitsuInfoAddData( _
                Me.UserContext, _
                Me.ShiwakeInterfaceData.TannitsuInfoDs, _
                fromJigyoNendo, _
                 toJigyoNendo, _
                Me.MainInputKbn Or Me.SubInputKbn, _
                ZaiFwUIUtil.IsMultiUserEnable)

        Me.IsAddedBunsan = True

    End Sub

    ''' <summary>
    ''' Edit counterpart of the add call. No fiscal-year bounds are needed, and the returned dataset
    ''' likewise replaces TannitsuInfoDs before IsAddedBunsan is set.
    ''' </summary>
    Private Sub CallEntryTempTannitsuInfoEditData(Optional ByVal isFusenOnly As Boolean = False)

        Dim logic As ZaiSwSuitochoLogicGW _
                = New ZaiSwSuitochoLogicGW

        Me.ShiwakeInterfaceData.TannitsuInfoDs _
                = logic.EntryTempTannitsuInfoEditData( _
                Me.UserContext, _
                Me.ShiwakeInterfaceData.TannitsuInfoDs, _
                isFusenOnly)

        Me.IsAddedBunsan = True

    End Sub

    ''' <summary>
    ''' Blocks run top to bottom and later ones override earlier ones. For example, F5 may be set in
    ''' the row block and then cleared again in the citation block near the end, so reordering the
    ''' blocks changes which keys appear.
    ''' </summary>
    Protected Overrides Sub InitFunctionKey()
        'ブランク表示
        Me.ClearFunction(FunctionType.F2Key)
        Me.ClearFunction(FunctionType.F3Key)
        Me.ClearFunction(FunctionType.SF7Key)
        Me.ClearFunction(FunctionType.SF9Key)
        Me.ClearFunction(FunctionType.SF5Key)

        ' With no month selected, month-dependent keys are cleared. Otherwise F10 and F11 are
        ' offered, SF10 only when automatic tax splitting is allowed, and F6 only when an
        ' unfinalized month is selected.
        If Me.GetsujiSelector1.GetSelectedCount.Equals(0) Then
            '呼び出しの際、行挿入時の挿入位置が確定しないため、行挿入機能を無効にする
            Me.ClearFunction(FunctionType.F5Key)

            Me.ClearFunction(FunctionType.F6Key)
            Me.ClearFunction(FunctionType.F10Key)
            Me.ClearFunction(FunctionType.F11Key)
            Me.ClearFunction(FunctionType.SF8Key)
            Me.ClearFunction(FunctionType.SF10Key)
            Me.ClearFunction(FunctionType.SF2Key)
            Me.ClearFunction(FunctionType.SF3Key)

        Else
            Me.SetFunction(FunctionType.F10Key, "")
            Me.SetFunction(FunctionType.F11Key, "")

            If Me.IsCanZeigakuShiwakeAutoBunri = True Then
                Me.SetFunction(FunctionType.SF10Key, "")
            Else
                Me.ClearFunction(FunctionType.SF10Key)
            End If

            If Me.IsSelectedNoKakuteiTsuki = False Then
                Me.ClearFunction(FunctionType.F6Key)
            Else
                Me.SetFunction(FunctionType.F6Key, "")
            End If

        End If

        ' An empty view clears the row-dependent keys. Otherwise F8 and F9 are offered, and SF3
        ' (dictionary save) needs dictionary use in basic info, main input and no citation in
        ' progress.
        If Me.ShiwakeDataView.Count.Equals(0) Then
            ''呼び出しの際、行挿入時の挿入位置が確定しないため、行挿入機能を無効にする
            Me.ClearFunction(FunctionType.F5Key)

            Me.ClearFunction(FunctionType.F8Key)
            Me.ClearFunction(FunctionType.F9Key)
            Me.ClearFunction(FunctionType.SF6Key)
            Me.ClearFunction(FunctionType.SF8Key)
            Me.ClearFunction(FunctionType.SF3Key)

        Else
            Me.SetFunction(FunctionType.F8Key, "")
            Me.SetFunction(FunctionType.F9Key, "")

            If Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeJishoKbn = True _
                    AndAlso Me.MainInputKbn = True _
                    AndAlso Me.JishoInyoKbn = False Then
                '辞書保存ファンクション
                Me.SetFunction(FunctionType.SF3Key, "")
            Else
                Me.ClearFunction(FunctionType.SF3Key)
            End If


            ' SF6 is offered only while focus is on one of these header, account, amount or
            ' summary fields.
            If Me.ActiveControl Is Me.txtDenpyoNumber _
                    OrElse Me.ActiveControl Is Me.txtDenpyoDateMonth _
                    OrElse Me.ActiveControl Is Me.txtDenpyoDateDay _
                    OrElse Me.ActiveControl Is Me.uclKariKamokuCode _
                    OrElse Me.ActiveControl Is Me.uclKashiKamokuCode _
                    OrElse Me.ActiveControl Is Me.txtKingaku _
                    OrElse Me.ActiveControl Is Me.txtShohizeigaku _
                    OrElse Me.ActiveControl Is Me.uclTekiyo Then

                Me.SetFunction(FunctionType.SF6Key, "")

            Else
                Me.ClearFunction(FunctionType.SF6Key)
            End If

            If Me.IsSelectedNoKakuteiTsuki = False Then
                Me.ClearFunction(FunctionType.F5Key)
                Me.ClearFunction(FunctionType.SF8Key)
            Else
                ' SF8 requires that fixed-item mode is off, the area is not in Add mode, and basic
                ' info has ShiwakeSortNumber "0".
                If Me.FixKomokuKbn = False AndAlso Me.CurrentInputAreaMode <> frmZaiSwShiwakeInputBase.InputAreaMode.Add _
                    AndAlso Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber.Equals("0") = True Then
                    Me.SetFunction(FunctionType.SF8Key, "")
                Else
                    Me.ClearFunction(FunctionType.SF8Key)
                End If


                If Not (Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add OrElse _
                        Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert) Then

                    ' In Edit or Reference mode, a deleted voucher gets the recovery caption and a
                    ' live voucher, or none, gets the default caption. Fixed-item mode clears F5
                    ' in both cases.
                    If Me.FixKomokuKbn = False AndAlso Not Me.CurrentShiwakeDenpyo Is Nothing AndAlso Me.CurrentShiwakeDenpyo.DeleteKbn = True Then
                        Me.SetFunction(FunctionType.F5Key, F5KeyDispRecovery) '"復活"
                    Else
                        If Me.FixKomokuKbn = False AndAlso (Me.CurrentShiwakeDenpyo Is Nothing OrElse Me.CurrentShiwakeDenpyo.DeleteKbn = False) Then
                            Me.SetFunction(FunctionType.F5Key, "")
                        Else
                            Me.ClearFunction(FunctionType.F5Key)
                        End If
                    End If

                Else
                    Me.ClearFunction(FunctionType.F5Key)    ''呼び出しの際、行挿入時の挿入位置が確定しないため、行挿入機能を無効にする
                End If

            End If
        End If

        ' In Reference or Disabled mode, F7 is cleared unless focus is on the summary field, and
        ' in that case it is left as it was. In other modes F7 needs main input and focus on the
        ' summary field.
        If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Reference _
            OrElse Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Disabled Then
            If Me.ActiveControl IsNot Me.uclTekiyo Then
                Me.ClearFunction(FunctionType.F7Key)
            End If
        Else
            If Me.MainInputKbn = True AndAlso Me.ActiveControl Is Me.uclTekiyo Then
                Me.SetFunction(FunctionType.F7Key, "")
            Else
                Me.ClearFunction(FunctionType.F7Key)
            End If
        End If

        ' With the guide area on, F2, F3 and SF7 are always offered. Otherwise F2 and F3 stay
        ' cleared from the top of the method, and SF7 depends on focus being in one of the listed
        ' code, class, amount or summary fields.
        If Me.UseImplantGuideArea = True Then
            Me.SetFunction(FunctionType.F2Key, "")
            Me.SetFunction(FunctionType.F3Key, "")
            Me.SetFunction(FunctionType.SF7Key, "")
        Else
            If Me.ActiveControl Is Me.uclKariKamokuCode _
                OrElse Me.ActiveControl Is Me.uclKariHojoCode _
                OrElse Me.ActiveControl Is Me.uclKariBumonCode _
                OrElse Me.ActiveControl Is Me.uclKariInputKbn _
                OrElse Me.ActiveControl Is Me.uclKariZeiritsuKbn _
                OrElse Me.ActiveControl Is Me.uclKariKazeiKbn _
                OrElse Me.ActiveControl Is Me.uclKariSeikyuKbn _
                OrElse Me.ActiveControl Is Me.uclKashiKamokuCode _
                OrElse Me.ActiveControl Is Me.uclKashiHojoCode _
                OrElse Me.ActiveControl Is Me.uclKashiBumonCode _
                OrElse Me.ActiveControl Is Me.uclKashiInputKbn _
                OrElse Me.ActiveControl Is Me.uclKashiZeiritsuKbn _
                OrElse Me.ActiveControl Is Me.uclKashiKazeiKbn _
                OrElse Me.ActiveControl Is Me.uclKashiSeikyuKbn _
                OrElse Me.ActiveControl Is Me.txtKingaku _
                OrElse Me.ActiveControl Is Me.uclTekiyo Then

                Me.SetFunction(FunctionType.SF7Key, "")

            Else
                Me.ClearFunction(FunctionType.SF7Key)

            End If
        End If

        '2016.07.25 仕訳辞書利用時は摘要部にファンクション、通常時は表示なし
        If Me.IsUseShiwakeJisho AndAlso JishoInyoKbn = False Then
            Me.SetFunction(FunctionType.SF2Key, "")
        ElseIf JishoInyoKbn AndAlso IsOptionLicence("VerR07") = True Then
            ' During citation with the VerR07 option, SF2 gets the skip caption. Outside citation,
            ' it is offered only for dictionary use, and is cleared otherwise.
            Me.SetFunction(FunctionType.SF2Key, "引用スキップ")
        Else
            Me.ClearFunction(FunctionType.SF2Key)
        End If

        ' Citation overrides the earlier choices: F5, F6 and SF8 are always cleared while
        ' dictionary rows are pending.
        If JishoInyoKbn = True Then
            Me.ClearFunction(FunctionType.F5Key)
            Me.ClearFunction(FunctionType.F6Key)
            Me.ClearFunction(FunctionType.SF8Key)
        End If

        If HasOptionLicenceVer27 Then
            Me.SetFunction(FunctionType.SF4Key, "")
        Else
            Me.ClearFunction(FunctionType.SF4Key)
        End If


        ' SF5 is decided last, from whichever control currently has focus.
        Me.SetFunctionSF5Key(Me.ActiveControl)
    End Sub


    ''' <summary>
    ''' Acts only on summary, account, sub-account or department editors and on the month and day
    ''' boxes. For any other sender, SF5 is left unchanged. Fixed-item mode clears SF5. Otherwise an
    ''' input setting of "1" gives the release caption and any other value gives the fixed-copy
    ''' caption.
    ''' </summary>
    Protected Overrides Sub SetFunctionSF5Key(ByVal sender As Object)
        If TypeOf sender IsNot System.Windows.Forms.Control Then
            Exit Sub
        End If

        If TypeOf sender IsNot ZaiFwSwTekiyoTextEditor _
            AndAlso TypeOf sender IsNot ZaiFwSwKamokuIDTextEditor _
            AndAlso TypeOf sender IsNot ZaiFwSwHojoIDTextEditor _
            AndAlso TypeOf sender IsNot ZaiFwSwBumonIDTextEditor _
            AndAlso sender IsNot Me.txtDenpyoDateMonth _
            AndAlso sender IsNot Me.txtDenpyoDateDay Then

            Exit Sub
        End If

        If FixKomokuKbn = True Then
            Me.ClearFunction(FunctionType.SF5Key)
            Exit Sub
        End If


        If GetInputSettei(sender).Equals("1") Then
            Me.SetFunction(FunctionType.SF5Key, SF5KeyDispRelease)
        Else
            Me.SetFunction(FunctionType.SF5Key, SF5KeyDispFixCopy)
        End If

    End Sub

End Class
