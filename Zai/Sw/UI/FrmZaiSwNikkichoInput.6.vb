' Shows the journal list grid and the single-voucher input area for this entry form.
' ReBindShiwakeDenpyo copies only the rows in view from ShiwakeDataView into a fresh table,
' starting at the vsbDenpyoIchiran value, and colors their cells. ShowInputAreaByIndex picks a row
' and an input mode, shows the row, refreshes the dependent controls and scrolls the list.
' ShowInputArea finds a serial number's index and passes it on, and the NewTannitsuDenpyoRow
' overloads build blank or copied rows. State shared across calls includes CurrentDenpyoIndex,
' CurrentInputAreaMode, and ShiwakeJishoMeisai, whose rows are used up one per call during
' citation.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Infragistics.Win.UltraWinScrollBar

Partial Public Class frmZaiSwNikkichoInput
    Inherits frmZaiSwZaimu2InputBase


    'show**********************************************************************
    ''' <summary>
    ''' 伝票明細を再描画します。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub ReBindShiwakeDenpyo(Optional ByVal isFixPos As Boolean = False)
        ' Returns at once while IsReBindEnable is False, so the grid keeps its old contents.
        If IsReBindEnable = False Then Exit Sub

        ' Remembers the caller's Redraw state, so painting stops during the rebuild and comes back
        ' at the end only if it was on; a caller that already turned it off keeps it off.
        Dim sheetRedraw As Boolean = dgdNikkiChoList.Redraw
        If sheetRedraw = True Then
            dgdNikkiChoList.Redraw = False
        End If
        'DataBindingGrid 共通処理
        dgdNikkiChoList.Controller.ClearData()

        Dim viewEndRowNo As Integer

        '表示すべき伝票行数を求める
        Dim viewRowCount As Integer = GetDispRowCount()

        ' Scrollbar range: with 25 rows in the view and 10 visible, Maximum is 15, so the first
        ' visible row can be 0 to 15 and the last page shows rows 15 to 24; if everything fits,
        ' Maximum is 0.
        If viewRowCount < Me.ShiwakeDataView.Count Then
            '表示すべき伝票行数が表示されている行数を超える場合、スクロールバーの最大値を設定する
            vsbDenpyoIchiran.Maximum = Me.ShiwakeDataView.Count - viewRowCount
        Else
            vsbDenpyoIchiran.Maximum = 0
        End If

        ' With fewer rows than visible lines, every row is shown up to Count-1; otherwise the
        ' window ends at Value+viewRowCount-1, e.g. Value 15 and 10 lines gives row 24.
        If Me.ShiwakeDataView.Count < viewRowCount Then
            viewEndRowNo = ShiwakeDataView.Count - 1
        Else
            viewEndRowNo = vsbDenpyoIchiran.Value + viewRowCount - 1
        End If
        ' Holds only the rows in view, so grid row 0 is the first visible row, not row 0 of
        ' ShiwakeDataView.
        Dim csData As New CZaiShiwakeSearchKekkaInfoData

        ' ImportRow copies each view row into csData, so the window table does not change the rows
        ' in ShiwakeDataView.
        For viewRowNo As Integer = vsbDenpyoIchiran.Value To viewEndRowNo
            csData.C_ZaiShiwakeSearchKekkaInfo.ImportRow(Me.ShiwakeDataView.Item(viewRowNo).Row)
        Next
        dgdNikkiChoList.DataBindingMode = DataBindingMode.UnBound
        dgdNikkiChoList.DataSource = csData.C_ZaiShiwakeSearchKekkaInfo

        'DataBindingGrid 共通処理
        dgdNikkiChoList.Controller.InitCell()

        ' Each row in the window gets its cell values and colors here, in a fixed order; later
        ' color calls can paint over earlier ones.
        For listRowNo As Integer = 0 To csData.C_ZaiShiwakeSearchKekkaInfo.Count - 1

            '色の設定
            Dim changeColor As System.Drawing.Color = dgdNikkiChoList(listRowNo, "Key1").BackColor

            ' Rows flagged DeleteKbn get a red first cell; other rows keep the current back color
            ' of the "Key1" cell.
            If csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).DeleteKbn = True Then
                changeColor = Color.Red
            End If
            dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(listRowNo, 0, 0), changeColor)

            ' The additional-info type is stored as its integer value in "Key1_1"; for None the
            ' cell keeps what InitCell gave it.
            Dim info As frmZaiSwShiwakeInputBase.AdditionalInfoResult = GetAdditionalInfoType(csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).SerialNumber)
            If info.InfoType <> AdditionalInfoType.None Then
                dgdNikkiChoList(listRowNo, "Key1_1").Value = CInt(info.InfoType)
            End If

            ' A null date clears both the month (column 2) and the day (column 3); otherwise both
            ' come from DenpyoDate.
            If csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).NDenpyoDate Is System.DBNull.Value Then
                dgdNikkiChoList.SetDBValue(New MPosition(listRowNo, 2, 0), DBNull.Value, False, False, "オーバーフローが発生しました。")
                dgdNikkiChoList.SetDBValue(New MPosition(listRowNo, 3, 0), DBNull.Value, False, False, "オーバーフローが発生しました。")
            Else
                dgdNikkiChoList.SetDBValue(New MPosition(listRowNo, 2, 0), csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).DenpyoDate.Month, False, False, "オーバーフローが発生しました。")
                dgdNikkiChoList.SetDBValue(New MPosition(listRowNo, 3, 0), csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).DenpyoDate.Day, False, False, "オーバーフローが発生しました。")
            End If

            ' Debit account code goes in column 4, and column 5 shows the display name alone when
            ' there is no department code.
            dgdNikkiChoList.SetDBValue(New MPosition(listRowNo, 4, 0), csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).NKariKamokuCode, False, False, "オーバーフローが発生しました。")
            If csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).KariBumonCode.Equals(String.Empty) Then
                dgdNikkiChoList.SetDBValue(New MPosition(listRowNo, 5, 0), csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).KariHyojiName, False, False, "オーバーフローが発生しました。")
            Else
                ' With a department code, the name is padded to 12 characters and the first piece
                ' from StringDivide at width 12 is taken, then a space and the code, e.g. "Cash"
                ' padded to 12 followed by " 01".
                dgdNikkiChoList.SetDBValue(New MPosition(listRowNo, 5, 0), Strings.StringDivide(csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).KariHyojiName.PadRight(12), 1, 12)(0) & " " & csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).KariBumonCode, False, False, "オーバーフローが発生しました。")
            End If
            ' Credit side, same as the debit side, in columns 7 and 8.
            dgdNikkiChoList.SetDBValue(New MPosition(listRowNo, 7, 0), csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).NKashiKamokuCode, False, False, "オーバーフローが発生しました。")
            If csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).KashiBumonCode.Equals(String.Empty) Then
                dgdNikkiChoList.SetDBValue(New MPosition(listRowNo, 8, 0), csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).KashiHyojiName, False, False, "オーバーフローが発生しました。")
            Else
                dgdNikkiChoList.SetDBValue(New MPosition(listRowNo, 8, 0), Strings.StringDivide(csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).KashiHyojiName.PadRight(12), 1, 12)(0) & " " & csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).KashiBumonCode, False, False, "オーバーフローが発生しました。")
            End If

            ' colorSerialNumber maps serial numbers to a row color flag, which is painted with the
            ' search-instruction back color.
            If colorSerialNumber.ContainsKey(csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).SerialNumber) Then
                SetRowColor(listRowNo, colorSerialNumber(csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).SerialNumber), ShiwakeInputBaseDataHolder.ColorSearchShijiData.BackColor)
            End If

            ' Reduced-rate coloring comes after the serial-number coloring, so where both apply,
            ' SetRowColor runs last with KeigenBackColor.
            Dim keigenColor As Integer = GetChangeColorFlgByKeigenZei(csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo))
            If keigenColor <> 0 Then
                SetRowColor(listRowNo, keigenColor, ShiwakeInputBaseDataHolder.ColorSearchShijiData.KeigenBackColor)
            End If

            ' Per-account control coloring runs only when the row has a date, ShiwakeColor is "0",
            ' and consumption tax is in use on that date.
            If Not csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).IsDenpyoDateNull AndAlso Me.ShiwakeInputBaseDataHolder.ShiwakeColor = "0" _
                AndAlso IsUseShohizei(csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).DenpyoDate) Then

                ' Fetched once per row for that row's date; both sides below search this one
                ' collection.
                Dim seikyuKbnInfoArray As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuKbnLogicGW.GetSeikyuKbn(UserContext, csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).DenpyoDate, BasicInfo.UseKeikasochiOutSide, BasicInfo.UseKeikasochiKimatsu)

                ' The debit entry must match both account code and department code; with no match,
                ' or a ControlKbn other than "1" to "3", the cell keeps the current color of
                ' "Key9".
                Dim seikyuKbnInfoDebit As ZaiFwSeikyuKbnData = seikyuKbnInfoArray.FirstOrDefault(Function(x) x.KamokuCode = csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).NKariKamokuCode AndAlso x.BumonCode = csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).KariBumonCode)
                changeColor = dgdNikkiChoList(listRowNo, "Key9").BackColor
                If Not seikyuKbnInfoDebit Is Nothing Then
                    If seikyuKbnInfoDebit.ControlKbn = "1" Then
                        ' Each ControlKbn value maps to a fixed ARGB color, and the credit side
                        ' below uses the same mapping.
                        changeColor = System.Drawing.Color.FromArgb(CType(&HFFFFFF00, Integer))
                    ElseIf seikyuKbnInfoDebit.ControlKbn = "2" Then
                        changeColor = System.Drawing.Color.FromArgb(CType(&HFFFF8C00, Integer))
                    ElseIf seikyuKbnInfoDebit.ControlKbn = "3" Then
                        changeColor = System.Drawing.Color.FromArgb(CType(&HFF9ACD32, Integer))
                    End If
                End If
                dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(listRowNo, 6, 1), changeColor)

                ' Credit side: matched on the credit account and department, with "Key15" as the
                ' fallback color, painted at column 9.
                Dim seikyuKbnInfoCredit As ZaiFwSeikyuKbnData = seikyuKbnInfoArray.FirstOrDefault(Function(x) x.KamokuCode = csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).NKashiKamokuCode AndAlso x.BumonCode = csData.C_ZaiShiwakeSearchKekkaInfo.Item(listRowNo).KashiBumonCode)
                changeColor = dgdNikkiChoList(listRowNo, "Key15").BackColor
                If Not seikyuKbnInfoCredit Is Nothing Then
                    If seikyuKbnInfoCredit.ControlKbn = "1" Then
                        changeColor = System.Drawing.Color.FromArgb(CType(&HFFFFFF00, Integer))
                    ElseIf seikyuKbnInfoCredit.ControlKbn = "2" Then
                        changeColor = System.Drawing.Color.FromArgb(CType(&HFFFF8C00, Integer))
                    ElseIf seikyuKbnInfoCredit.ControlKbn = "3" Then
                        changeColor = System.Drawing.Color.FromArgb(CType(&HFF9ACD32, Integer))
                    End If
                End If
                dgdNikkiChoList.Controller.SetCellBackColor(New MPosition(listRowNo, 9, 1), changeColor)
            End If
        Next
        '位置を再設定しないフラグがTrueの時、位置を再設定する
        If isFixPos Then
            ' The current voucher's line in the window, e.g. CurrentDenpyoIndex 17 with scroll
            ' value 15 gives grid row 2; outside 0 to MaxMRows-1 the highlight is turned off
            ' instead.
            Dim displayPosition As Integer = CurrentDenpyoIndex - vsbDenpyoIchiran.Value
            Dim actPos As MPosition = dgdNikkiChoList.ActivePosition

            If (0 <= displayPosition AndAlso displayPosition <= dgdNikkiChoList.MaxMRows - 1) Then
                dgdNikkiChoList.ActivePosition = New MPosition(displayPosition, 0, 1)
                dgdNikkiChoList.KeepHighlighted = True

            Else
                dgdNikkiChoList.KeepHighlighted = False
            End If
        End If
        ' Restores painting only if it was on when the method began.
        If sheetRedraw = True Then
            dgdNikkiChoList.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' Returns bit flags: 1 if any KeigenZeiritsuData entry has rate 10, plus 2 if any has rate 8,
    ''' so both give 3. Returns 0 when the row's date is null, tax is not in use on that date, the
    ''' display setting is off, or KeigenZeiritsuData is Nothing. Only the date is read from the
    ''' row.
    ''' </summary>
    Private Function GetChangeColorFlgByKeigenZei(row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow) As Integer
        If row.IsDenpyoDateNull Then
            ' 伝票日付がNullならば
            Return 0
        End If

        If IsUseShohizei(row.DenpyoDate) = False Then
            ' 消費税が無効ならば
            Return 0
        End If

        If Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.KeigenZeiColorDisplayKbn = False Then
            ' 軽減税率に色をつける区分が有りでないならば
            Return 0
        End If

        If KeigenZeiritsuData Is Nothing Then
            Return 0
        End If

        Dim colorFlg As Integer = 0

        If KeigenZeiritsuData.Any(Function(keigen) keigen.Zeiritsu = 10) Then
            ' 課対の方が10%ならば
            colorFlg = 1
        End If

        If KeigenZeiritsuData.Any(Function(keigen) keigen.Zeiritsu = 8) Then
            ' 課対の方が8%ならば
            colorFlg += 2
        End If

        Return colorFlg

    End Function

    ''' <summary>
    ''' Loads the row at index into the input area and sets the mode. While citation rows remain,
    ''' each call uses up the first one.
    ''' </summary>
    Protected Overrides Sub ShowInputAreaByIndex(index As Integer, _
                                                 Optional isInsertMode As Boolean = False, _
                                                 Optional isCloseReciptImage As Boolean = True, _
                                                 Optional isInyoSkip As Boolean = False)

        ' When image display is off, an open receipt image may be closed here, before the index is
        ' checked.
        Dim isDisplayImage As Boolean = False
        If BasicInfoData.M_ZaiBasicInfo(0).IsImageDisplay = True Then
            isDisplayImage = True
        Else
            If isCloseReciptImage = True Then
                CloseReciptImage()
            End If
        End If

        ' Recomputed on every call: True while ShiwakeJishoMeisai still has rows to cite.
        JishoInyoKbn = False
        If Not Me.ShiwakeJishoMeisai Is Nothing AndAlso 0 < Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Count Then
            JishoInyoKbn = True
        End If

        ' A negative index stops here, after the image and citation checks but before any mode or
        ' row change.
        If index < 0 Then
            Exit Sub
        End If

        Dim tannitsuInfoRow As C_ZaiTannitsuInfoRow
        ' Order of choice: a pending citation comes first, then insert, then an index at or past
        ' the end (Add), then an existing row as Reference or Edit.
        If JishoInyoKbn Then
            If Me.CurrentInputAreaMode = InputAreaMode.Insert Then
                Me.CurrentDenpyoIndex = index
            Else
                Me.CurrentDenpyoIndex = Me.ShiwakeDataView.Count
            End If
            ' The first citation row is turned into an input row, using the voucher number typed
            ' in the text box and the current voucher.
            tannitsuInfoRow = ConvertJishoMeisaiToTannitsuRow(NullReplace.NInt(Me.txtDenpyoNumber.CalculateValue), MyBase.CurrentShiwakeDenpyo, isInyoSkip)
            ' Progress uses the rows left before this one is removed, e.g. with a maximum of 5 and
            ' 3 left it shows 3/5.
            Me.ShowInfoPanel(String.Format("≪仕訳引用中：{0,2}/{1,2}≫", (JishoInyoMaxRecodCount - Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count) + 1, JishoInyoMaxRecodCount), -1, False, False)
        ElseIf isInsertMode Then
            Me.CurrentInputAreaMode = InputAreaMode.Insert
            Me.CurrentDenpyoIndex = index

            ' The new row copies the date, voucher number and settlement kind of the current
            ' voucher.
            tannitsuInfoRow = Me.NewTannitsuDenpyoRow(Me.CurrentShiwakeDenpyo)
        ElseIf Me.ShiwakeDataView.Count <= index Then
            Me.CurrentInputAreaMode = InputAreaMode.Add
            Me.CurrentDenpyoIndex = Me.ShiwakeDataView.Count
            tannitsuInfoRow = Me.NewTannitsuDenpyoRow()
        Else
            tannitsuInfoRow = GetNikkichoIndexShiwakeData(index)
            If IsReferenceDenpyo(tannitsuInfoRow) Then
                CurrentInputAreaMode = InputAreaMode.Reference
            Else
                CurrentInputAreaMode = InputAreaMode.Edit
            End If
        End If

        ' Every path ends with CurrentDenpyoIndex equal to the index passed in.
        Me.CurrentDenpyoIndex = index
        ' When not citing, the dictionary and stacker panels are hidden; focus is moved to the
        ' first input first if it is inside them, so it does not stay on a hidden control.
        If pnlShiwakeJisho.Visible OrElse pnlShiwakeStacker.Visible Then
            If JishoInyoKbn = False Then
                If Me.ActiveControl Is uclShiwakeJisho OrElse Me.ActiveControl Is uclShiwakeStackerEditor Then
                    SelectFirstInputControl()
                End If
                pnlShiwakeJisho.Visible = False
                pnlShiwakeStacker.Visible = False
            End If
        End If

        ShowInputAreaTannitsuDenpyo(tannitsuInfoRow)
        epdImage.Clear()
        ' The receipt image is shown only when display is on, a current voucher exists, and its
        ' info has an evidence image of a type other than the one excluded here; otherwise it may
        ' be closed.
        If isDisplayImage AndAlso Not Me.CurrentShiwakeDenpyo Is Nothing Then
            Dim info As frmZaiSwShiwakeInputBase.AdditionalInfoResult = GetAdditionalInfoType(Me.CurrentShiwakeDenpyo.SerialNumber)
            If info.IsEvidenceImage AndAlso info.InfoType <> AdditionalInfoType.BillOneCSV Then
                ShowReciptImage(Me.CurrentShiwakeDenpyo.SerialNumber, lblAdditionalInfoInput, True)
            Else
                If isCloseReciptImage = True Then
                    CloseReciptImage()
                End If
            End If
        Else
            If isCloseReciptImage = True Then
                CloseReciptImage()
            End If
        End If

        ' Carry-over values are applied only to fresh Add or Insert rows, not to cited rows, which
        ' already have their values.
        If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
            If JishoInyoKbn = False Then
                Me.FixCopyAll()
            End If
        End If

        If JishoInyoKbn Then
            ' Both tax kinds go to AddTokuteiKazeiShiireToTokiyo twice, once in each order, so
            ' either side can trigger the summary text.
            MyBase.AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))
            MyBase.AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue), NullReplace.NInt(Me.uclKariKazeiKbn.DBValue))
        End If

        ' An Add row with no month defaults to FromTsuki.
        If Me.CurrentInputAreaMode = InputAreaMode.Add AndAlso Me.txtDenpyoDateMonth.DBValue Is DBNull.Value Then
            Me.txtDenpyoDateMonth.Value = Me.FromTsuki
        End If

        ' These refreshes run after the row is shown, because they depend on the mode and the
        ' values just loaded.
        Me.InitFunctionKey()
        Me.SetReadOnlyInputArea()
        Me.SetShohizeiInputArea()
        Me.KingakuAreaControl(True)

        Me.SetColorInputArea()

        If JishoInyoKbn Then
            ' Row 0 is the citation row shown above; it is checked here and then removed.
            Dim rowSJ As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0)

            If rowSJ.InvoiceNumber <> String.Empty Then

                ' The invoice check runs only if the selected tax kind on either side has
                ' SeikyuYukoKbn "1".
                Dim debit As Boolean = If((Me.uclKariKazeiKbn.GetSelectRow IsNot Nothing AndAlso Me.uclKariKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1"), True, False)
                Dim credit As Boolean = If((Me.uclKashiKazeiKbn.GetSelectRow IsNot Nothing AndAlso Me.uclKashiKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1"), True, False)

                If debit OrElse credit Then
                    Dim PreResult = MyBase.CheckWebInvoiceNumber(rowSJ.InvoiceNumber, Me.ValidDate, False)

                    ' Finds the client whose code equals the invoice number, taking the lowest
                    ' RirekiNumber when there are several.
                    Dim torihiki As CmmTorihikisakiData.M_CmmTorihikisakiRow = Me.TorihikisakiData.M_CmmTorihikisaki.Where(Function(x) x.TorihikisakiCode = rowSJ.InvoiceNumber).OrderBy(Function(x) x.RirekiNumber).FirstOrDefault

                    CheckShiwakeInvoice(rowSJ.InvoiceNumber, debit, credit, torihiki, PreResult)
                End If
            End If

            ' When the last citation row is gone, the dataset is disposed and set to Nothing, so
            ' the next call sees JishoInyoKbn False.
            Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.RemoveV_ZaiShiwakeJishoMeisaiRow(rowSJ)

            '仕訳引用の行がなくなったら、表示を戻す
            If Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Count = 0 Then
                Me.ShiwakeJishoMeisai.Dispose()
                Me.ShiwakeJishoMeisai = Nothing
            End If
        End If

        Me.SetActiveControlBackColor()


        ' The dictionary panel shows only when it is in use and no citation is running.
        If Me.IsUseShiwakeJisho AndAlso JishoInyoKbn = False Then
            Me.pnlShiwakeJisho.Visible = True
        Else
            Me.pnlShiwakeJisho.Visible = False
        End If


        Dim scrollIndex As Integer
        Dim activeBackColor As Color
        ' Insert mode does not scroll. Add scrolls to the last row and drops the highlight, and
        ' Edit or Reference scroll to the row for the serial number.
        If Me.CurrentInputAreaMode <> InputAreaMode.Insert Then
            If Me.CurrentInputAreaMode = InputAreaMode.Add Then
                scrollIndex = Me.ShiwakeDataView.Count - 1
                dgdNikkiChoList.KeepHighlighted = False
            Else
                scrollIndex = Me.GetShiwakeDenpyoIndex(tannitsuInfoRow.SerialNumber)
            End If
            Me.ScrollDenpyo(scrollIndex)
            If Me.CurrentInputAreaMode = InputAreaMode.Add AndAlso Not Me.dgdNikkiChoList.ActiveCell Is Nothing Then

                Me.dgdNikkiChoList.ActiveCell.BackColor = activeBackColor
            End If
        End If

        ' The suggestion guide is redrawn only when IsInvoiceTokurei has to change to match the
        ' control-kind check, which avoids redrawing it for nothing.
        If Me.uclTekiyo.IsShowGuide Then
            If TypeOf (Me.CurrentImplantGuide) Is ZaiFwImplantGuideRensoTekiyo Then
                If Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.ExceptionalInvoiceControl) Then
                    If Not Me.RensoTekiyoGuide.IsInvoiceTokurei Then
                        Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                        Me.RensoTekiyoGuide.ShowGuide()
                    End If
                Else
                    If Me.RensoTekiyoGuide.IsInvoiceTokurei Then
                        Me.RensoTekiyoGuide.IsInvoiceTokurei = False
                        Me.RensoTekiyoGuide.ShowGuide()
                    End If
                End If
            End If
        End If

        ' The previous voucher's summary is offered only when the index is above 0 and
        ' PreShiwakeDenpyo exists; otherwise it is empty.
        If 0 < Me.CurrentDenpyoIndex Then
            Dim preDenpyo As C_ZaiTannitsuInfoRow = Me.PreShiwakeDenpyo
            If Not preDenpyo Is Nothing Then
                Me.uclTekiyo.MaeTekiyo = preDenpyo.Tekiyo
            Else
                Me.uclTekiyo.MaeTekiyo = String.Empty
            End If
        Else
            Me.uclTekiyo.MaeTekiyo = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Throws if the serial number is not in TannitsuInfoDs or the input area is Disabled, then
    ''' scans the view for the match and shows it by index. A row that exists but is not in the view
    ''' returns without showing anything.
    ''' </summary>
    Public Overrides Sub ShowInputArea(targetDenpyoNaibuID As Integer)
        Dim str As String = String.Format("SerialNumber = {0}", targetDenpyoNaibuID.ToString)
        Dim rows() As DataRow = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select(str)
        If rows.Length.Equals(0) Then
            Throw New Pap05ArgumentException("指定された一連番号の伝票は存在しません。")
        End If
        If Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
            Throw New Pap05InvalidOperationException("伝票が表示できる状態ではありません。")
        End If

        For viewRowNo As Integer = 0 To Me.ShiwakeDataView.Count - 1
            Dim csRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = DirectCast(Me.ShiwakeDataView.Item(viewRowNo).Row, CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow)

            If targetDenpyoNaibuID.Equals(csRow.SerialNumber) Then
                Me.ShowInputAreaByIndex(Me.GetShiwakeDenpyoIndex(csRow.SerialNumber))
                Exit Sub
            End If
        Next

    End Sub

    Protected Overrides Function NewTannitsuDenpyoRow() As C_ZaiTannitsuInfoRow
        ' With no voucher to copy from, Add-mode defaults are used.
        Return NewTannitsuDenpyoRow(Nothing)
    End Function

    ''' <summary>
    ''' Fills in the office and client IDs. It copies date parts, number, settlement kind and
    ''' internal-transaction kind from currentShiwake when one is given, or uses defaults when none
    ''' is. NewC_ZaiTannitsuInfoRow creates the row without adding it to the table.
    ''' </summary>
    Protected Overrides Function NewTannitsuDenpyoRow(currentShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As C_ZaiTannitsuInfoRow
        Dim row As C_ZaiTannitsuInfoRow = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow
        row.JimushoID = Me.UserContext.JimushoID
        row.NaibuID = Me.UserContext.Komonsaki.NaibuID
        If Not currentShiwake Is Nothing Then
            row.KessanKbn = currentShiwake.KessanKbn
            row.KessanKbnName = currentShiwake.KessanKbnName
            row.DenpyoDate = currentShiwake.DenpyoDate
            row.DenpyoMonth = currentShiwake.DenpyoMonth
            row.DenpyoDay = currentShiwake.DenpyoDay
            row.DenpyoNumber = currentShiwake.DenpyoNumber
            'デフォルト値のセットの処理でコード値が上書きされて消されてしまわないようにする
            row.NaibuTorihikiKbn = currentShiwake.NaibuTorihikiKbn
        Else
            ' Monthly-settlement-only setups default new rows to settlement kind "1"; otherwise
            ' "0" with an empty name.
            If Me.MyDataHolder.IsGetsujiKessanOnly Then
                row.KessanKbn = "1"
                row.KessanKbnName = "決"
            Else
                row.KessanKbn = "0"
                row.KessanKbnName = String.Empty
            End If
        End If
        '単一伝票時の伝票番号自動採番
        If currentShiwake Is Nothing AndAlso Me.InputSetteiData.M_ZaiInputSettei(0).TanitsuDenpyoNumberInputSettei = "1" Then
            row.DenpyoNumber = CallDenpyoNumbering(0)
        End If

        Return row
    End Function
End Class
