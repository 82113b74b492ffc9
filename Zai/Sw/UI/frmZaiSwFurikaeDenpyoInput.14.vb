' Loads one transfer slip into the entry form's input area. The slip is an existing row picked by
' its position in the slip list, a blank new row, or the next pending row of a quoted journal
' dictionary. ShowInputAreaByIndex picks the mode (Add, Edit or Reference) and calls
' ShowInputAreaTannitsuDenpyo to fill the fields. It then updates the receipt image, buttons,
' guides and the list's scroll position. FixCopyAll carries date and number values into new rows,
' and SetInputAreaMode with SetEnabledKarikata enables the Kari or Kashi side to match InputType.
' Rows in ShiwakeJishoMeisai are shared state, and each quoting call uses up one of them.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region " メソッド "

    ''' <summary>
    ''' 指定されたインデックスから始まる単振替伝票群を表示する
    ''' </summary>
    ''' <param name="index">表示するndsZaiFukugoResultの中のZaiFurikaeInfoテーブルの個数</param>
    ''' <remarks></remarks>
    Private Sub ShowInputAreaByIndex(ByVal index As Integer, Optional ByVal keyPressPlusOrMinus As Boolean = False, Optional ByVal isCloseReciptImage As Boolean = True)

        Dim prevValue As Integer
        Dim isInfoDisp As Boolean = False

        ' The image setting is read before anything is loaded. When it is off, any open receipt
        ' image is closed now, unless the caller passed isCloseReciptImage False to keep it.
        If Me.BasicInfoData.M_ZaiBasicInfo(0).IsImageDisplay Then
            isInfoDisp = True
        ElseIf isCloseReciptImage Then
            Me.CloseReciptImage()
        End If

        ' When IsSelectedNoKakuteiTsuki returns True, the bounds check is skipped and execution
        ' continues even if index is past the last stored slip. Otherwise an index at or past the
        ' count ends the call here.
        If IsSelectedNoKakuteiTsuki() Then
        ElseIf FurikaeData.C_ZaiFurikaeInfo.Count <= index Then
            Return
        End If

        ' JishoInyoKbn is recomputed on every call from whether any quoted dictionary rows remain.
        ' Once the last row is consumed further below, the next call sees False.
        Me.JishoInyoKbn = False
        If Not Me.ShiwakeJishoMeisai Is Nothing AndAlso 0 < Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Count Then
            Me.JishoInyoKbn = True
        End If
        Dim isJishoInyo As Boolean = Me.JishoInyoKbn    '引用中かどうか

        ' A plus or minus key press suppresses quoting for this call only. JishoInyoKbn stays
        ' True, so the rows are kept for a later call, and the skip message near the end is shown.
        If Me.JishoInyoKbn Then
            If keyPressPlusOrMinus = True Then
                isJishoInyo = False
            End If
        End If

        Dim tanitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        If isJishoInyo Then
            'フォーカス移動による単振替伝票の表示かつ辞書引用中の場合
            '特別処理
            tanitsuInfoRow = ConvertJishoMeisaiToTannitsuRow()
            ' While quoting, the requested index is replaced by the current slip position, so the
            ' scroll logic below stays on the same list row.
            index = Me.CurrentDenpyoIndex
            ' The position counts rows already used, including the current one, which is removed
            ' only after display. For example, with JishoInyoMaxRecodCount 5 and 3 rows left, 5 -
            ' 3 + 1 shows 3/5.
            ShowInfoPanel(String.Format("≪仕訳引用中：{0,2}/{1,2}≫", JishoInyoMaxRecodCount - Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count + 1, JishoInyoMaxRecodCount), -1, False, False)
        Else
            ' An index at or past the stored slip count means a new slip is appended at that
            ' position.
            If FurikaeData.C_ZaiFurikaeInfo.Count <= index Then
                '新規入力
                Me.CurrentInputAreaMode = InputAreaMode.Add
                Me.CurrentDenpyoIndex = index
                tanitsuInfoRow = Me.NewTannitsuDenpyoRow()
            Else
                '既存データ
                Dim kanriID As Integer
                ' A management ID of -1 means the position has no stored slip, so it is handled as
                ' a new entry, the same as an index past the end.
                kanriID = Me.GetTanitsuKanriID(index)
                If kanriID <> -1 Then
                    tanitsuInfoRow = Me.GetShiwakeRowByKanriID(kanriID)
                    ' Slips that IsReferenceDenpyo flags are opened read-only in Reference mode,
                    ' and all others open in Edit mode.
                    If IsReferenceDenpyo(tanitsuInfoRow) Then
                        Me.CurrentInputAreaMode = InputAreaMode.Reference
                    Else
                        Me.CurrentInputAreaMode = InputAreaMode.Edit
                    End If
                    Me.CurrentDenpyoIndex = index
                Else
                    '新規入力
                    Me.CurrentInputAreaMode = InputAreaMode.Add
                    Me.CurrentDenpyoIndex = index
                    tanitsuInfoRow = Me.NewTannitsuDenpyoRow()
                End If
            End If
        End If
        ' Outside quoting, the dictionary and stacker panels are hidden. Focus is first moved to
        ' the first input control if either panel's control holds it, so focus is not left on a
        ' hidden control.
        If Me.pnlShiwakeJisho.Visible OrElse Me.pnlShiwakeStacker.Visible Then
            If Not isJishoInyo Then
                If Me.ActiveControl Is Me.uclShiwakeJisho _
                    OrElse Me.ActiveControl Is Me.uclShiwakeStackerEditor Then
                    Me.SelectFirstInputControl()
                End If

                Me.pnlShiwakeJisho.Visible = False
                Me.pnlShiwakeStacker.Visible = False
            End If
        End If

        ' Every field is filled from the chosen row before the image, button and colour steps
        ' below, which read the values this call sets.
        Me.ShowInputAreaTannitsuDenpyo(tanitsuInfoRow)

        Me.epdImage.Clear()

        '表示することになっていた場合のみ表示
        If isInfoDisp Then
            If tanitsuInfoRow IsNot Nothing Then
                Dim additionalInfoTypeResult As frmZaiSwShiwakeInputBase.AdditionalInfoResult = Me.GetAdditionalInfoType(tanitsuInfoRow.SerialNumber)
                If additionalInfoTypeResult.IsEvidenceImage AndAlso
                    additionalInfoTypeResult.InfoType <> frmZaiSwShiwakeInputBase.AdditionalInfoType.BillOneCSV Then
                    Me.ShowReciptImage(tanitsuInfoRow.SerialNumber, Me.lblAdditionalInfoInput, True)
                ElseIf isCloseReciptImage Then
                    Me.CloseReciptImage()
                End If
            ElseIf isCloseReciptImage Then
                Me.CloseReciptImage()
            End If
        ElseIf isCloseReciptImage Then
            Me.CloseReciptImage()
        End If

        ' The Tekiyo helper is called twice with the Kari and Kashi tax codes in swapped order, so
        ' each side's code is passed once as the first argument.
        If isJishoInyo Then
            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))
            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue), NullReplace.NInt(Me.uclKariKazeiKbn.DBValue))
        End If

        ' Only new slips get values copied from earlier input. A document number is issued only
        ' for the very first slip when the composite-number setting is "1".
        If Me.CurrentInputAreaMode = InputAreaMode.Add Then
            Me.FixCopyAll()
            If Me.FurikaeData.C_ZaiFurikaeInfo.Count = 0 AndAlso Me.InputSetteiData.M_ZaiInputSettei(0).FukugoDenpyoNumberInputSettei.Equals("1") Then
                txtDenpyoNumber.DBValue = Me.CallDenpyoNumbering(0)
            End If
            Me.PreInputType = Me.InputType
        End If

        ' The month defaults to FromTsukiEx only for the first new slip of an empty set, when
        ' exactly one month is selected and nothing is being quoted.
        If Me.CurrentInputAreaMode = InputAreaMode.Add _
           AndAlso Me.GetsujiSelector1.GetSelectedCount() = 1 _
           AndAlso Me.CurrentDenpyoIndex = 0 _
           AndAlso Me.FurikaeData.C_ZaiFurikaeInfo.Count = 0 _
           AndAlso Not Me.JishoInyoKbn Then

            Me.txtDenpyoDateMonth.Value = Me.FromTsukiEx
        End If

        ' The date is validated after every path above has written the month and day fields.
        Me.ValidatedDenpyoDate(False)

        Me.InitButtonArea()
        Me.InitFunctionKey()
        Me.KingakuAreaControl(True)
        Me.SetColorInputArea()

        ' This block consumes the dictionary row just displayed, which is always row 0.
        If Me.JishoInyoKbn Then
            If isJishoInyo Then
                '仕訳辞書の1レコードを使用した場合
                Dim rowMeisai As Fw.Data.VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0)
                ' The invoice check runs only when the dictionary row carries an invoice number
                ' and either side's selected tax row has SeikyuYukoKbn "1".
                If Not rowMeisai.IsInvoiceNumberNull Then
                    Dim kariSeikyuYukoKbn As Boolean = Me.uclKariKazeiKbn.GetSelectRow IsNot Nothing AndAlso Me.uclKariKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1"
                    Dim kashiSeikyuYukoKbn As Boolean = Me.uclKashiKazeiKbn.GetSelectRow IsNot Nothing AndAlso Me.uclKashiKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1"
                    If kariSeikyuYukoKbn OrElse kashiSeikyuYukoKbn Then
                        Dim webResult As Fw.UI.frmZaiFwShiwakeInputBase.WebInvoiceNumberResult = Me.CheckWebInvoiceNumber(rowMeisai.InvoiceNumber, Me.ValidDate, False)
                        ' The customer row is the one with the matching code and the earliest
                        ' ValidTerm. It is Nothing when no code matches, and it is passed on as
                        ' is.
                        Dim rowTorihikisaki As CmmTorihikisakiData.M_CmmTorihikisakiRow =
                                Me.TorihikisakiData.M_CmmTorihikisaki.
                                Where(Function(torihikisaki) torihikisaki.TorihikisakiCode = rowMeisai.TorihikisakiCode).
                                OrderBy(Function(torihikisaki) torihikisaki.ValidTerm).
                                FirstOrDefault()
                        Me.CheckShiwakeInvoice(rowMeisai.InvoiceNumber, kariSeikyuYukoKbn, kashiSeikyuYukoKbn, rowTorihikisaki, webResult)
                    End If
                End If
                ' Removing the row advances the quote to the next row. When none remain, the data
                ' set is disposed and cleared, so the next call leaves quoting mode.
                Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.RemoveV_ZaiShiwakeJishoMeisaiRow(rowMeisai)
                If Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Count = 0 Then
                    Me.ShiwakeJishoMeisai.Dispose()
                    Me.ShiwakeJishoMeisai = Nothing
                End If
            End If
        End If

        Me.SetActiveControlBackColor()
        ' The dictionary panel is shown again only when the dictionary is in use and no quoted row
        ' was just loaded.
        If IsUseShiwakeJisho() AndAlso Not isJishoInyo Then
            Me.pnlShiwakeJisho.Visible = True
        Else
            Me.pnlShiwakeJisho.Visible = False
        End If

        ' The Tekiyo guide's IsInvoiceTokurei flag is kept equal to the HyojiSeigyo check. The
        ' guide is redrawn only when the flag actually changes, to avoid needless refreshes.
        If Me.uclTekiyo.IsShowGuide Then
            If TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideRensoTekiyo Then
                If Me.CheckSeikyuKbnControlKbn(frmZaiFwShiwakeInputBase.SeikyuControlKbn.HyojiSeigyo) Then
                    If Not Me.RensoTekiyoGuide.IsInvoiceTokurei Then
                        Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                        '適用のガイドを表示し直す
                        Me.RensoTekiyoGuide.ShowGuide()
                    End If
                Else
                    If Me.RensoTekiyoGuide.IsInvoiceTokurei Then
                        Me.RensoTekiyoGuide.IsInvoiceTokurei = False
                        '適用のガイドを表示し直す
                        Me.RensoTekiyoGuide.ShowGuide()
                    End If
                End If
            End If
        End If

#Region "伝票一覧のスクロール処理"

        ' rowIndex is the slip's offset within the visible grid rows. The scrollbar is moved only
        ' when that offset falls outside the visible window.
        Dim rowIndex As Integer = index - Me.vsbDenpyoIchiran.Value
        prevValue = Me.vsbDenpyoIchiran.Value
        ' Example: with MaxMRows 10, scroll Value 0 and index 12, rowIndex 12 triggers this
        ' branch. Value becomes 0 + (12 - 9) = 3, and rowIndex becomes 9, the last visible row.
        If dgdDenpyoList.MaxMRows <= (rowIndex + 1) Then
            Me.SetScrollMaxValue()
            Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Value + (rowIndex - (dgdDenpyoList.MaxMRows - 1))
            rowIndex = index - Me.vsbDenpyoIchiran.Value
        ElseIf rowIndex <= 0 Then
            Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Value + rowIndex
            rowIndex = index - Me.vsbDenpyoIchiran.Value
        End If
        ' The list is rebound only when the grid is not redrawing and the scroll position really
        ' changed.
        If Me.dgdDenpyoList.Redraw = False AndAlso prevValue <> Me.vsbDenpyoIchiran.Value Then
            'スクロール開始
            Me.ReBindShiwakeDenpyo(False)
        End If
#End Region

        ' This message tells the user that a plus or minus key skipped quoting this time.
        If isJishoInyo = False AndAlso Me.JishoInyoKbn = True Then
            Me.ShowInfoPanel("≪入力モード切替 引用スキップ≫", -1, False, False)
        End If


        Me.SelectActiveCell(rowIndex)

        ' Highlighting is turned on only if it is off, so the grid property is not reassigned
        ' needlessly.
        If Me.dgdDenpyoList.KeepHighlighted = False Then
            Me.dgdDenpyoList.KeepHighlighted = True
        End If
    End Sub

    ''' <summary>
    ''' フォーカス移動によって直前の入力レコードのコピーのために当該レコードの設定を変更する
    ''' </summary>
    Private Sub FixCopyAll()
        ' Month and day are copied from the previous slip only when a key list exists and the
        ' current key position is past its first entry. Each field is copied only when its
        ' composite input setting is "1".
        If 0 < Me.FurikaeKeyView.Count AndAlso 0 < Me.CurrentKeyIndex Then
            Dim inputSettei As Zai.Fw.Data.ZaiInputSetteiData.M_ZaiInputSetteiRow
            inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0)

            If inputSettei.FukugoMonthInputSettei.Equals("1") Then
                If Me.PreFurikaeDenpyo IsNot Nothing Then
                    '月
                    Me.txtDenpyoDateMonth.DBValue = Me.PreFurikaeDenpyo.NDenpyoMonth
                End If
                ' A month value of 13 sets the settlement marker to 決. This check runs even when
                ' no previous slip was available to copy from.
                If Me.txtDenpyoDateMonth.CalculateValue = 13 Then
                    Me.txtKessanKbn.Text = "決"
                End If
            End If
            If inputSettei.FukugoDayInputSettei.Equals("1") AndAlso Me.PreFurikaeDenpyo IsNot Nothing Then
                '日
                Me.txtDenpyoDateDay.DBValue = Me.PreFurikaeDenpyo.NDenpyoDay
            End If
        End If

        ' When stored slips exist, the number, month, day and settlement fields are taken from the
        ' txtNo, txtTsuki, txtDay and txtKessan controls. Because this runs last, it overrides the
        ' month and day set above.
        If 0 < Me.FurikaeData.C_ZaiFurikaeInfo.Count Then
            '既存データのレコードをコピーする場合
            Me.txtDenpyoNumber.DBValue = Me.txtNo.DBValue
            Me.txtDenpyoDateMonth.DBValue = Me.txtTsuki.DBValue
            Me.txtDenpyoDateDay.DBValue = Me.txtDay.DBValue
            Me.txtKessanKbn.Text = Me.txtKessan.Text
        End If
    End Sub

    ''' <summary>
    ''' 単体伝票を画面にセットする
    ''' </summary>
    ''' <param name="rowTannitsuInfo">表示する単体伝票表示用テーブルの行</param>
    ''' <remarks>単体伝票の表示処理時に必要。画像の該当補助ボタンのクリック処理から</remarks>
    Protected Overrides Sub ShowInputAreaTannitsuDenpyo(ByVal rowTannitsuInfo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
        ' Errors and tax tab-stop flags from the previous slip are cleared before any field is
        ' written.
        Me.ClearErrorInputArea(True)
        Me.ClearShohizeiTabStopKbn()

        ' A deleted slip shows its delete-status field in red. All others use the read-only
        ' colour.
        If rowTannitsuInfo.DeleteKbn Then
            Me.txtDeleteKbn.BackColor = Color.Red
        Else
            Me.txtDeleteKbn.BackColor = Me.ReadOnlyBackColor
        End If
        Me.txtDeleteKbn.DBValue = rowTannitsuInfo.NDeleteKbnName

        Me.txtKessanKbn.Text = rowTannitsuInfo.KessanKbnName
        Me.txtDenpyoNumber.DBValue = rowTannitsuInfo.NDenpyoNumber
        Me.txtDenpyoDateMonth.DBValue = rowTannitsuInfo.NDenpyoMonth
        Me.txtDenpyoDateDay.DBValue = rowTannitsuInfo.NDenpyoDay
        Me.chkNaibuTorihikiKbn.Checked = rowTannitsuInfo.NaibuTorihikiKbn

        ' The lock icon appears only in Reference mode.
        If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
            Me.linLockIcon.BackgroundImage = Me.LockImageList.Images(0)
        Else
            Me.linLockIcon.BackgroundImage = Nothing
        End If


        Dim dateNenGappi As Date
        dateNenGappi = Me.GetDenpyoDateNenGappi(CType(Me.txtDenpyoDateMonth.CalculateValue, Integer), CType(Me.txtDenpyoDateDay.CalculateValue, Integer))
        ' A result of 1900/1/1 from GetDenpyoDateNenGappi is treated as no usable date. ValidDate
        ' then falls back to the date from the month selector.
        If dateNenGappi <> DateTime.Parse("1900/1/1") Then
            Me.ValidDate = dateNenGappi
        Else
            Me.ValidDate = Me.GetGetsujiSelectorToDate()
        End If
        ' Each account code is set and its links refreshed before its sub-account. The sub-account
        ' step reads the account's selected row to see whether sub-accounts apply.
        Me.uclKariKamokuCode.DBValue = rowTannitsuInfo.NKariKamokuCode
        Me.RefleshLinkByKariKamoku(False)
        Me.uclKashiKamokuCode.DBValue = rowTannitsuInfo.NKashiKamokuCode
        Me.RefleshLinkByKashiKamoku(False)

        Dim rowKamoku As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        rowKamoku = Me.uclKariKamokuCode.GetSelectRow
        ' If the account code has no selected row, the sub-account control is left untouched
        ' rather than cleared.
        If rowKamoku IsNot Nothing Then
            If rowKamoku.HojoShiyoKbn = True Then
                Me.uclKariHojoCode.SetNaibuIDDBValue(rowTannitsuInfo.KariHojoNaibuID)
                Me.RefleshLinkByKariHojo(False, True)
            Else
                Me.uclKariHojoCode.DBValue = Nothing
            End If
        End If
        rowKamoku = Me.uclKashiKamokuCode.GetSelectRow
        If rowKamoku IsNot Nothing Then
            If rowKamoku.HojoShiyoKbn = True Then
                Me.uclKashiHojoCode.SetNaibuIDDBValue(rowTannitsuInfo.KashiHojoNaibuID)
                Me.RefleshLinkByKashiHojo(False, True)
            Else
                Me.uclKashiHojoCode.DBValue = Nothing
            End If
        End If

        ' Department codes are written when either departments or projects are in use.
        If Me.IsUseBumon Or Me.IsUseProject Then
            Me.uclKariBumonCode.DBValue = rowTannitsuInfo.NKariBumonCode
            Me.uclKashiBumonCode.DBValue = rowTannitsuInfo.NKashiBumonCode
        End If

        ' The slip's own date decides whether the tax fields apply. ValidDate is used only when
        ' that date is null.
        Dim denpyoDate As Date
        If Not rowTannitsuInfo.IsDenpyoDateNull Then
            denpyoDate = rowTannitsuInfo.DenpyoDate
        Else
            denpyoDate = Me.ValidDate
        End If
        Dim blnShouhizeiMenu As Boolean
        blnShouhizeiMenu = Me.IsUseShohizei(denpyoDate)

        If blnShouhizeiMenu Then
            Me.uclKariInputKbn.DBValue = rowTannitsuInfo.NKariInputKbn
            Me.uclKariKazeiKbn.DBValue = rowTannitsuInfo.NKariKazeiKbn
            Me.uclKariSeikyuKbn.DBValue = rowTannitsuInfo.NKariSeikyuKbn

            Me.uclKashiInputKbn.DBValue = rowTannitsuInfo.NKashiInputKbn
            Me.uclKashiKazeiKbn.DBValue = rowTannitsuInfo.NKashiKazeiKbn
            Me.uclKashiSeikyuKbn.DBValue = rowTannitsuInfo.NKashiSeikyuKbn

            '仕訳辞書引用中ならばの軽減税率コードを置き換える
            If Me.JishoInyoKbn AndAlso _
                Not rowTannitsuInfo.IsKariZeiritsuKbnNull AndAlso _
                Not rowTannitsuInfo.IsKashiZeiritsuKbnNull Then
                Me.uclKariZeiritsuKbn.DBValue = Me.ReplaceZeiritsuKbn(rowTannitsuInfo.NKariZeiritsuKbn)
                Me.uclKashiZeiritsuKbn.DBValue = Me.ReplaceZeiritsuKbn(rowTannitsuInfo.NKashiZeiritsuKbn)
            Else
                Me.uclKariZeiritsuKbn.DBValue = rowTannitsuInfo.NKariZeiritsuKbn
                Me.uclKashiZeiritsuKbn.DBValue = rowTannitsuInfo.NKashiZeiritsuKbn
            End If
        End If

        ' Example: with Kingaku 1000 and ShohizeiKingaku 100, an input kbn of "1" on either side
        ' shows 1100 total and 1000 net. Otherwise it shows 1000 total and 900 net.
        If Me.CheckSeikyuKbnControlKbn(frmZaiFwShiwakeInputBase.SeikyuControlKbn.InputKbn) Then
            If rowTannitsuInfo.KariInputKbn = "1" OrElse rowTannitsuInfo.KashiInputKbn = "1" Then
                Me.txtKingaku.DBValue = rowTannitsuInfo.Kingaku + rowTannitsuInfo.ShohizeiKingaku
                Me.txtZeinukiKingaku.DBValue = rowTannitsuInfo.Kingaku
            Else
                Me.txtKingaku.DBValue = rowTannitsuInfo.NKingaku
                Me.txtZeinukiKingaku.DBValue = rowTannitsuInfo.Kingaku - rowTannitsuInfo.ShohizeiKingaku
            End If
        Else
            Me.txtKingaku.DBValue = rowTannitsuInfo.NKingaku
        End If

        ' Without tax, the tax fields are emptied and locked, and the net field is hidden. The
        ' amount field is re-centred only if it is not centred already.
        If blnShouhizeiMenu Then
            Me.txtShohizeiKbn.DBValue = rowTannitsuInfo.NShohizeiTorihikiKbn
            Me.txtShohizeigaku.DBValue = rowTannitsuInfo.NShohizeiKingaku
            Me.txtShohizeigaku.IsOverWrite = rowTannitsuInfo.IsZeigakuOverWrite
            Me.KingakuAreaControl(True)
        Else
            Me.txtShohizeiKbn.DBValue = Nothing
            Me.txtShohizeigaku.DBValue = Nothing
            Me.txtShohizeigaku.IsOverWrite = False
            Me.txtShohizeigaku.ViewOnly = True
            Me.txtShohizeigaku.TabStop = False
            Me.txtZeinukiKingaku.Visible = False
            Me.txtZeinukiKingaku.DBValue = Nothing
            If Me.txtKingaku.TextVAlign <> Infragistics.Win.VAlign.Middle Then
                Me.txtKingaku.TextVAlign = Infragistics.Win.VAlign.Middle
                Me.txtKingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 1, 1)
            End If
            Me.txtKakuchoTekiyo.Text = ""
        End If

        Me.uclTekiyo.DBValue = rowTannitsuInfo.NTekiyo
        Me.uclTekiyo.ClearFurigana()

        Me.txtKakuchoTekiyo.DBValue = rowTannitsuInfo.NTokureiName
        Me.SetAdditionalInfoControl(rowTannitsuInfo.SerialNumber, Me.lblAdditionalInfoInput)

        Me.uclFusen.ClipNoteTitleText = rowTannitsuInfo.FusenTitle
        Me.uclFusen.ClipNoteText = rowTannitsuInfo.FusenText
        ' Any colour code other than empty or "0" to "3" leaves the note colour from the
        ' previously shown slip unchanged.
        Select Case rowTannitsuInfo.FusenColorKbn
            Case String.Empty
                Me.uclFusen.ClipNoteColorType = Fw.Data.ZaiFwConst.ClipNoteColorType.UnSet
            Case "0"
                Me.uclFusen.ClipNoteColorType = Fw.Data.ZaiFwConst.ClipNoteColorType.Yellow
            Case "1"
                Me.uclFusen.ClipNoteColorType = Fw.Data.ZaiFwConst.ClipNoteColorType.Red
            Case "2"
                Me.uclFusen.ClipNoteColorType = Fw.Data.ZaiFwConst.ClipNoteColorType.Blue
            Case "3"
                Me.uclFusen.ClipNoteColorType = Fw.Data.ZaiFwConst.ClipNoteColorType.Green
        End Select
        Me.uclKakuninMark.SetKakuninMarkNaibuID(rowTannitsuInfo.KakuninMarkNaibuID)

        ' The tax area is configured first, then the Kari and Kashi enabling, and read-only state
        ' is applied last so it sits on top of both.
        Me.SetShohizeiInputArea()

        Me.SetInputAreaMode()
        Me.SetReadOnlyInputArea()
    End Sub

    ''' <summary>
    ''' 入力エリアの状態を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetInputAreaMode()

        ' For composite input, the side not being entered is cleared and then disabled below, so
        ' only the composite side keeps its values.
        If Me.InputType = TorihikiType.FukugoKari Then
            'フォーカス移動によって複合科目の借方部分は残す
            Me.ClearKashikata()
        ElseIf Me.InputType = TorihikiType.FukugoKashi Then
            'フォーカス移動によって複合科目の貸方部分は残す
            Me.ClearKarikata()
        End If

        ' Single input enables both sides with the standard grid view and Excel-like selection.
        ' Each composite type switches the grid to record view with cell selection. Any other
        ' InputType leaves everything unchanged.
        If Me.InputType = TorihikiType.Tanisu Then
            Me.SetEnabledKarikata(True)
            Me.SetEnabledKashikata(True)
            Me.dgdDenpyoList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Standard
            Me.dgdDenpyoList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.ExcelLike

        ElseIf Me.InputType = TorihikiType.FukugoKari Then
            Me.SetEnabledKarikata(True)
            Me.SetEnabledKashikata(False)
            Me.dgdDenpyoList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Record
            Me.dgdDenpyoList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Cell

        ElseIf Me.InputType = TorihikiType.FukugoKashi Then
            Me.SetEnabledKarikata(False)
            Me.SetEnabledKashikata(True)
            Me.dgdDenpyoList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Record
            Me.dgdDenpyoList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Cell
        End If
    End Sub

    ''' <summary>
    ''' 科目・補助科目の入力の許可を設定する
    ''' </summary>
    ''' <param name="isEnabled">設定する許可状態</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledKarikata(ByVal isEnabled As Boolean)

        ' Disabled label colours are set to the form background only when disabling with colour
        ' change enabled. Enabling leaves those colours as they were.
        If Me.isFormColorChange Then
            If Not isEnabled Then
                Me.lblKari.Appearance.ForeColorDisabled = Me.formBackColor
                Me.lblKariBumon.Appearance.ForeColorDisabled = Me.formBackColor
                Me.lblKariInputKbn.Appearance.ForeColorDisabled = Me.formBackColor
                Me.lblKariZeiritsuKbn.Appearance.ForeColorDisabled = Me.formBackColor
                Me.lblKariKazeiKbn.Appearance.ForeColorDisabled = Me.formBackColor
                Me.lblKariSeikyuKbn.Appearance.ForeColorDisabled = Me.formBackColor

                Me.lblKari.Appearance.BackColorDisabled = Me.formBackColor
                Me.lblKariBumon.Appearance.BackColorDisabled = Me.formBackColor
                Me.lblKariInputKbn.Appearance.BackColorDisabled = Me.formBackColor
                Me.lblKariZeiritsuKbn.Appearance.BackColorDisabled = Me.formBackColor
                Me.lblKariKazeiKbn.Appearance.BackColorDisabled = Me.formBackColor
                Me.lblKariSeikyuKbn.Appearance.BackColorDisabled = Me.formBackColor
            End If
        End If

        Me.lblKari.Enabled = isEnabled
        Me.lblKariBumon.Enabled = isEnabled
        Me.lblKariInputKbn.Enabled = isEnabled
        Me.lblKariZeiritsuKbn.Enabled = isEnabled
        Me.lblKariKazeiKbn.Enabled = isEnabled
        Me.lblKariSeikyuKbn.Enabled = isEnabled

        ' The tax input controls are toggled only when tax applies. Otherwise their Enabled state
        ' is left as it is.
        If Me.IsUseShohizei() Then
            Me.uclKariSeikyuKbn.Enabled = isEnabled
            Me.uclKariKazeiKbn.Enabled = isEnabled
            Me.uclKariZeiritsuKbn.Enabled = isEnabled
            Me.uclKariInputKbn.Enabled = isEnabled
        End If

        Me.txtKariHojoHyojiName.Enabled = isEnabled
        Me.txtKariKamokuHyojiName.Enabled = isEnabled
        Me.uclKariKamokuCode.Enabled = isEnabled
    End Sub

#End Region

End Class
