' Drives a list grid of voucher rows (dgdMotochoList) and the single-voucher input area of this
' form. The grid template is cloned, given image combo editors and an optional form colour scheme,
' then saved to a stream and reloaded, while SetRowColor tints the cells of one grid row.
' InitInputArea switches the input area to edit or disabled mode, depending on whether any result
' row belongs to CurrentBlockUser. ShowInputAreaByIndex picks the voucher for an index in citing,
' insert or edit/reference mode and shows it, refreshing the image, function keys and colours. In
' citing mode it uses up the first pending ShiwakeJishoMeisai row on each call.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kc.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports System.ComponentModel

Partial Public Class frmZaiSwMotochoInput
    Inherits frmZaiSwZaimu2InputBase

#Region "定数宣言(番号)"
#End Region

#Region "メソッド"

#Region "画面別メソッド(システム領域)"
    ''' <summary>
    ''' 摘要欄の背景色設定
    ''' </summary>
    ''' <param name="rowIndex">設定対象行インデックス</param>
    ''' <param name="isOutSideData">外部入力伝票</param>
    ''' <param name="rowColor">色</param>
    ''' <remarks></remarks>
    Private Sub SetRowColor(ByVal rowIndex As Integer, ByVal isOutSideData As Boolean, ByVal rowColor As Color)
        ' Row offset within one grid row. For outside-input vouchers the colour goes on sub-rows 2
        ' and 3 instead of 0 and 1, so cell (rowIndex, c, 0) becomes (rowIndex, c, 2).
        Dim AddRowIndex As Integer

        If isOutSideData = True Then
            AddRowIndex = 2
        Else
            AddRowIndex = 0
        End If
        ' An index past the last grid row is ignored, so an out-of-range row never reaches
        ' SetCellBackColor. For example, with MaxMRows 5, rowIndex 5 returns here.
        If rowIndex > dgdMotochoList.MaxMRows - 1 Then
            Return
        End If
        '摘要
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 0, 0 + AddRowIndex), rowColor)
        '科目名
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 2, 0 + AddRowIndex), rowColor)
        '科目コード
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 3, 0 + AddRowIndex), rowColor)
        '補助名
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 4, 0 + AddRowIndex), rowColor)
        '補助コード
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 5, 0 + AddRowIndex), rowColor)
        '相手先名
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 6, 0 + AddRowIndex), rowColor)
        '相手先コード
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 7, 0 + AddRowIndex), rowColor)
        'セグメントコード
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 8, 0 + AddRowIndex), rowColor)
        'セグメント名
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 9, 0 + AddRowIndex), rowColor)
        '種別
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, ShubetsuMeisai, 0 + AddRowIndex), rowColor)
        '仮受消費税振替
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, ShubetsuKariUkeShohizeiFurikae, 0 + AddRowIndex), rowColor)
        '仮払消費税振替
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, ShubetsuKariHaraiShohizeiFurikae, 0 + AddRowIndex), rowColor)
        '枝番
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 13, 0 + AddRowIndex), rowColor)

        '文字部分
        '摘要
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 0, 1 + AddRowIndex), rowColor)
        '枝番摘要
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 1, 1 + AddRowIndex), rowColor)
        '相手先名
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 4, 1 + AddRowIndex), rowColor)
        '相手先コード
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 5, 1 + AddRowIndex), rowColor)
        'セグメントコード
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 6, 1 + AddRowIndex), rowColor)
        'セグメント名
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 7, 1 + AddRowIndex), rowColor)

        'インボイス登録番号
        dgdMotochoList.Controller.SetCellBackColor(New MPosition(rowIndex, 9, 1 + AddRowIndex), rowColor)
    End Sub

    ''' <summary>
    ''' MultiRowSheetテンプレートの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitMotochoTemplate()
        ' One ComboItem variable is reused: each loop pass creates a fresh instance before adding
        ' it.
        Dim cmx As ComboItem
        Dim index As Integer

        ' Changes are made on a clone of the live template. The grid only picks them up when the
        ' clone is saved and reloaded at the end of this method.
        Dim newTemplate As Template = DirectCast(dgdMotochoList.Template.Clone, Template)
        ' A read-only, label-style combo with no drop-down, so a cell only shows the image whose
        ' item matches the cell value.
        Dim fukusuhoho As SuperiorComboEditor = New SuperiorComboEditor

        Dim kashi As SuperiorComboEditor

        fukusuhoho.Editable = False
        fukusuhoho.DropDownItemsStyle = DropDownItemsStyle.List
        fukusuhoho.TextBoxStyle = TextBoxStyle.Label
        fukusuhoho.ShowDropDown = Visibility.Never
        fukusuhoho.ImageWidth = 30
        ' Adds one item per image, with the index as both value and content text. A cell value of
        ' "2" shows the third image. An empty image list leaves the editor with no items.
        For index = 0 To ClipNoteImageList.Images.Count - 1 Step 1
            cmx = New ComboItem
            cmx.Value = index.ToString
            cmx.Content = index.ToString
            cmx.Image = ClipNoteImageList.Images(index)
            fukusuhoho.Items.Add(cmx)
        Next
        'ヘッダー
        newTemplate.Cells(0, 1).Editor = fukusuhoho
        ' The same editor instance is assigned to both cells, so changing it affects both.
        newTemplate.Cells(0, 3).Editor = fukusuhoho

        ' Same read-only image combo setup, but with a narrower image and the FintechImageList
        ' images, for cells (1, 1) and (1, 3).
        kashi = New SuperiorComboEditor
        kashi.Editable = False
        kashi.DropDownItemsStyle = DropDownItemsStyle.List
        kashi.TextBoxStyle = TextBoxStyle.Label
        kashi.ShowDropDown = Visibility.Never
        kashi.ImageWidth = 15
        For index = 0 To FintechImageList.Images.Count - 1 Step 1
            cmx = New ComboItem
            cmx.Value = index.ToString
            cmx.Content = index.ToString
            cmx.Image = FintechImageList.Images(index)
            kashi.Items.Add(cmx)
        Next
        'ヘッダー
        newTemplate.Cells(1, 1).Editor = kashi
        newTemplate.Cells(1, 3).Editor = kashi

        ' Only when the form colour change is on are the default colours, edge lines, borders and
        ' negative-number colour replaced.
        If isFormColorChange Then
            newTemplate.Cells.BackColor = formBackColor
            newTemplate.Cells.ForeColor = formForeColor
            newTemplate.Cells.EdgeLine = New GridLine(GridLineStyle.Hairline, formSingleBorderColor)

            ' iRow takes only 0 and 2, so each border set is applied first to template rows 0–1
            ' and then to rows 2–3.
            For iRow As Integer = 0 To 2 Step 2
                ' Thin solid lines between all cells of the row pair, followed by dashed right
                ' borders after columns 2, 4, 6 and 9 that override them.
                newTemplate.Cells.SetBorder(New TRange(0, 0 + iRow, dgdMotochoList.MaxColumns - 1, 1 + iRow), New BorderLine(formSingleBorderColor, BorderLineStyle.ThinSolid), Borders.Vertical Or Borders.Horizontal)
                newTemplate.Cells.SetBorder(New TRange(2, 0 + iRow, 2, 1 + iRow), New BorderLine(formSingleBorderColor, BorderLineStyle.Dash), Borders.Right)
                newTemplate.Cells.SetBorder(New TRange(4, 0 + iRow, 4, 1 + iRow), New BorderLine(formSingleBorderColor, BorderLineStyle.Dash), Borders.Right)
                newTemplate.Cells.SetBorder(New TRange(6, 0 + iRow, 6, 1 + iRow), New BorderLine(formSingleBorderColor, BorderLineStyle.Dash), Borders.Right)
                newTemplate.Cells.SetBorder(New TRange(9, 0 + iRow, 9, 1 + iRow), New BorderLine(formSingleBorderColor, BorderLineStyle.Dash), Borders.Right)
            Next
            ' The Shubetsu columns get dashed right borders on rows 0–1 only. Rows 2–3 instead get
            ' borders from column 8 through ShubetsuMeisai and at column 13.
            newTemplate.Cells.SetBorder(New TRange(ShubetsuMeisai, 0, ShubetsuMeisai, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Dash), Borders.Right)
            newTemplate.Cells.SetBorder(New TRange(ShubetsuKariUkeShohizeiFurikae, 0, ShubetsuKariUkeShohizeiFurikae, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Dash), Borders.Right)
            newTemplate.Cells.SetBorder(New TRange(ShubetsuKariHaraiShohizeiFurikae, 0, ShubetsuKariHaraiShohizeiFurikae, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Dash), Borders.Right)
            newTemplate.Cells.SetBorder(New TRange(8, 2, ShubetsuMeisai, 3), New BorderLine(formSingleBorderColor, BorderLineStyle.Dash), Borders.Right)
            newTemplate.Cells.SetBorder(New TRange(13, 2, 13, 3), New BorderLine(formSingleBorderColor, BorderLineStyle.Dash), Borders.Right)

            ' Assumes the columns from ShubetsuMeisai to ShubetsuKariHaraiShohizeiFurikae are
            ' ascending and each row-0 editor is a NumberEditor. DirectCast throws
            ' InvalidCastException otherwise. Negative amounts are then drawn in the normal fore
            ' colour, and the editor is written back to the cell.
            For index = ShubetsuMeisai To ShubetsuKariHaraiShohizeiFurikae
                Dim edt As NumberEditor = DirectCast(newTemplate.Cells(index, 0).Editor, NumberEditor)
                edt.NegativeColor = formForeColor
                newTemplate.Cells(index, 0).Editor = edt
            Next
            ' Same negative-colour override for the number editor in cell (8, 2).
            Dim edtWari As NumberEditor = DirectCast(newTemplate.Cells(8, 2).Editor, NumberEditor)
            edtWari.NegativeColor = formForeColor
            newTemplate.Cells(8, 2).Editor = edtWari
        End If

        ' The template is applied by serialising the clone into memory and loading it into the
        ' grid.
        Dim temp As System.IO.MemoryStream = New System.IO.MemoryStream
        TemplateFileProcessor.Save(temp, newTemplate)
        dgdMotochoList.LoadTemplate(temp)
    End Sub
#End Region

#Region "画面別メソッド(画面表示)"
    ''' <summary>
    ''' 入力エリアの初期状態の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitInputArea()
        ' Editing is allowed only if at least one result row has CurrentBlock equal to
        ' CurrentBlockUser. An empty result table therefore also leads to disabled mode.
        If CZaiMotochoResultData.C_ZaiMotochoResult.Any(Function(motocho) motocho.CurrentBlock = CurrentBlockUser) = False Then
            CurrentInputAreaMode = InputAreaMode.Disabled
            ReSetInputArea(False)
            ' InitFunctionKey runs first so that the disabling and blank labels set afterwards
            ' override what it sets.
            InitFunctionKey()

            uclBaseFunction.F4Enabled = False
            uclBaseFunction.F5Enabled = False
            uclBaseFunction.F8Enabled = False
            uclBaseFunction.F9Enabled = False
            uclBaseFunction.F10Enabled = False
            uclBaseFunction.SF5Enabled = False

            uclBaseFunction.F4KeyText = String.Empty
            uclBaseFunction.F5KeyText = String.Empty
            uclBaseFunction.F8KeyText = String.Empty
            uclBaseFunction.F9KeyText = String.Empty
            uclBaseFunction.F10KeyText = String.Empty
            uclBaseFunction.SF5KeyText = String.Empty

            ' The grid itself is disabled only when it has no rows. With rows it stays enabled
            ' even though input is disabled.
            If dgdMotochoList.MaxMRows = 0 Then
                dgdMotochoList.Enabled = False
            End If
        Else
            ' At least one row belongs to the current user, so the area opens in edit mode and
            ' focus goes to the first input control.
            CurrentInputAreaMode = InputAreaMode.Edit
            ReSetInputArea(False)

            GetFirstInputControl.Select()
        End If
    End Sub
#End Region

#Region "画面別メソッド(伝票データ)"

    ''' <summary>
    ''' 新しい単一伝票行を生成する。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>単一伝票行</remarks>
    Protected Overrides Function NewTannitsuDenpyoRow() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' Passing Nothing gives the defaults: settlement class "0", an empty class name and, if
        ' configured, a newly numbered voucher.
        Return NewTannitsuDenpyoRow(Nothing)
    End Function

    ''' <summary>
    ''' 新しい単一伝票行を生成する。
    ''' </summary>
    ''' <param name="currentShiwake">現在の伝票</param>
    ''' <returns></returns>
    ''' <remarks>単一伝票行</remarks>
    Protected Overrides Function NewTannitsuDenpyoRow(ByVal currentShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' NewC_ZaiTannitsuInfoRow only creates a row with the table's schema. The caller decides
        ' whether it is ever added to the table.
        Dim newDenpyoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow

        newDenpyoRow.JimushoID = UserContext.JimushoID
        newDenpyoRow.NaibuID = UserContext.Komonsaki.NaibuID

        ' For an inserted voucher, the settlement class, date parts, number and internal
        ' transaction class are copied from the current voucher.
        If currentShiwake IsNot Nothing Then
            newDenpyoRow.KessanKbn = currentShiwake.KessanKbn
            newDenpyoRow.KessanKbnName = currentShiwake.KessanKbnName

            newDenpyoRow.DenpyoDate = currentShiwake.DenpyoDate
            newDenpyoRow.DenpyoMonth = currentShiwake.DenpyoMonth
            newDenpyoRow.DenpyoDay = currentShiwake.DenpyoDay
            newDenpyoRow.DenpyoNumber = currentShiwake.DenpyoNumber

            newDenpyoRow.NaibuTorihikiKbn = currentShiwake.NaibuTorihikiKbn
        Else
            newDenpyoRow.KessanKbn = "0"
            newDenpyoRow.KessanKbnName = String.Empty
        End If
        ' Automatic numbering applies only to rows not based on an existing voucher and only when
        ' setting row 0 has "1". That setting table must therefore hold at least one row.
        If currentShiwake Is Nothing Then
            If InputSetteiData.M_ZaiInputSettei(0).TanitsuDenpyoNumberInputSettei = "1" Then
                newDenpyoRow.DenpyoNumber = CallDenpyoNumbering(0)
            End If
        End If
        Return newDenpyoRow
    End Function

#End Region

#Region "画面別メソッド(入力制御)"
    ''' <summary>
    ''' 最初に入力可能なコントロールを取得します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetFirstInputControl() As Control
        ' With FixKomokuKbn off, input starts at the voucher number; otherwise it starts at the
        ' fixed item's target control.
        If Me.FixKomokuKbn = False Then
            Return txtDenpyoNumber
        Else
            Return Me.FixKomokuTargetControl
        End If
    End Function
#End Region

#Region "画面別メソッド(入力エリア表示)"

    ''' <summary>
    ''' 入力エリアの表示を行います。
    ''' </summary>
    ''' <param name="index">仕訳日計リストのインデックス値</param>
    ''' <param name="isInsertMode">挿入モードかどうか</param>
    ''' <remarks></remarks>
    Protected Overrides Sub ShowInputAreaByIndex(ByVal index As Integer, Optional ByVal isInsertMode As Boolean = False, Optional ByVal isCloseReciptImage As Boolean = True, Optional ByVal isInyoSkip As Boolean = False)
        ' tempShiwake is the voucher chosen by the branch below and shown by
        ' ShowInputAreaTannitsuDenpyo.
        Dim tempShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Dim isShowReciptImage As Boolean = CBool(False)

        ' When images are always shown, the image is kept for now and re-evaluated after the
        ' voucher is displayed. Otherwise it is closed right away if the caller asks.
        If BasicInfoData.M_ZaiBasicInfo(0).IsImageDisplay = True Then
            '証憑を常に表示（=True）
            isShowReciptImage = True
        Else
            '証憑を常に表示（=False）
            If isCloseReciptImage Then
                CloseReciptImage()
            End If
        End If
        ' Recomputed on every call: citing mode is on only while ShiwakeJishoMeisai exists and
        ' still has rows.
        JishoInyoKbn = False
        If ShiwakeJishoMeisai IsNot Nothing Then
            If 0 < ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Count Then
                JishoInyoKbn = True
            End If
        End If
        ' A negative index stops here, after the image and citing flag are updated but before the
        ' mode, index or displayed voucher change.
        If index < 0 Then
            Return
        End If
        ' While citing, an Insert-mode call keeps the given index, and any other call places the
        ' new voucher after the last row (index = view count).
        If JishoInyoKbn = True Then
            '仕訳引用中
            If CurrentInputAreaMode = InputAreaMode.Insert Then
                CurrentDenpyoIndex = index
            Else
                CurrentDenpyoIndex = Me.ShiwakeDataView.Count
            End If
            tempShiwake = ConvertJishoMeisaiToTannitsuRow(NInt(txtDenpyoNumber.CalculateValue), CurrentShiwakeDenpyo, isInyoSkip)

            ' Counter for the current cited row. With JishoInyoMaxRecodCount 5 and 5 rows pending,
            ' this gives 1, shown as "1/5". After one row is removed further down, the next call
            ' shows "2/5".
            Dim inyoZan As Integer = JishoInyoMaxRecodCount - ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count + 1
            ShowInfoPanel(String.Format("≪仕訳引用中：{0,2}/{1,2}≫", inyoZan, JishoInyoMaxRecodCount), -1, False, False)
        ElseIf isInsertMode = True Then
            '通常の割り込み処理
            CurrentInputAreaMode = InputAreaMode.Insert

            CurrentDenpyoIndex = index

            ' Insert mode builds a new row from the voucher at index, so it inherits its date and
            ' number. SF11 and SF12 are cleared.
            tempShiwake = NewTannitsuDenpyoRow(GetMotochoIndexShiwakeData(index))
            ClearFunction(FunctionType.SF11Key)
            ClearFunction(FunctionType.SF12Key)
        Else
            ' When no voucher exists at index, the method returns without changing the mode or the
            ' current index.
            tempShiwake = GetMotochoIndexShiwakeData(index)
            If tempShiwake Is Nothing Then
                Return
            End If
            If IsReferenceDenpyo(tempShiwake) Then
                CurrentInputAreaMode = InputAreaMode.Reference
            Else
                CurrentInputAreaMode = InputAreaMode.Edit
            End If

            CurrentDenpyoIndex = index
        End If
        ' Panels are hidden only outside citing mode. Focus is moved out first if it sits in one
        ' of them, so it doesn't stay in a hidden control.
        If pnlShiwakeJisho.Visible = True OrElse pnlShiwakeStacker.Visible = True Then

            If JishoInyoKbn = False Then
                If Me.ActiveControl Is uclShiwakeJisho OrElse Me.ActiveControl Is uclShiwakeStackerEditor Then
                    SelectFirstInputControl()
                End If

                pnlShiwakeJisho.Visible = False
                pnlShiwakeStacker.Visible = False
            End If
        End If

        ShowInputAreaTannitsuDenpyo(tempShiwake)

        ' Previous images are cleared, and the receipt image is shown only for a voucher whose
        ' additional info is an evidence image of a type other than the excluded CSV type.
        ' Otherwise it is closed when the caller allows.
        epdImage.Clear()
        If isShowReciptImage Then
            If CurrentShiwakeDenpyo IsNot Nothing Then
                Dim additionalInfoFetch As AdditionalInfoResult = GetAdditionalInfoType(CurrentShiwakeDenpyo.SerialNumber)
                If additionalInfoFetch.IsEvidenceImage AndAlso Not additionalInfoFetch.InfoType = AdditionalInfoType.BillOneCSV Then
                    ShowReciptImage(CurrentShiwakeDenpyo.SerialNumber, Me.lblAdditionalInfoInput, True)
                Else
                    If isCloseReciptImage Then
                        CloseReciptImage()
                    End If
                End If
            Else
                If isCloseReciptImage Then
                    CloseReciptImage()
                End If
            End If
        Else
            If isCloseReciptImage Then
                CloseReciptImage()
            End If
        End If

        '金額欄の複写抑止
        If CurrentInputAreaMode = InputAreaMode.Add OrElse CurrentInputAreaMode = InputAreaMode.Insert Then
            ' Amounts aren't copied for a new or inserted voucher unless it is being filled from a
            ' cited row.
            If JishoInyoKbn = False Then
                FixCopyAll()
            End If
        End If
        If JishoInyoKbn = True Then
            ' Called twice with the debit and credit tax classes swapped, so both sides are
            ' checked against the summary.
            AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKariKazeiKbn.DBValue), NInt(uclKashiKazeiKbn.DBValue))
            AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKashiKazeiKbn.DBValue), NInt(uclKariKazeiKbn.DBValue))
        End If

        ' The date is re-validated for the voucher now shown, before function keys and read-only
        ' states are set.
        ValidatedDenpyoDate(False, False)

        'ファンクションキーの表示を追加します。
        InitFunctionKey()

        '借方・貸方科目・金額を変更不可にする
        SetReadOnlyInputArea()

        'UIコントロールの状態更新
        SetShohizeiInputArea()

        '可動入力エリアの初期化
        KingakuAreaControl(True)

        'コントロールの背景色を元に戻します
        SetColorInputArea()

        ' The first pending cited row is checked and then removed. When none remain, the dataset
        ' is disposed and set to Nothing, so the next call sees citing mode as off.
        If JishoInyoKbn = True Then
            Dim removeShiwake As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0)
            If removeShiwake.InvoiceNumber <> String.Empty Then
                Dim kari As Boolean
                ' A side counts only when its selected tax class row exists and has SeikyuYukoKbn
                ' "1".
                If uclKariKazeiKbn.GetSelectRow IsNot Nothing AndAlso uclKariKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                    kari = True
                Else
                    kari = False
                End If
                Dim kashi As Boolean
                If uclKashiKazeiKbn.GetSelectRow IsNot Nothing AndAlso uclKashiKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                    kashi = True
                Else
                    kashi = False
                End If
                ' The invoice number is looked up on the web and checked only if at least one side
                ' qualifies.
                If kari OrElse kashi Then
                    Dim webInvoiceNumberResult As WebInvoiceNumberResult
                    webInvoiceNumberResult = CheckWebInvoiceNumber(removeShiwake.InvoiceNumber, ValidDate, False)

                    Dim miHojo As CmmTorihikisakiData.M_CmmTorihikisakiRow
                    ' Finds the partner whose code equals the invoice number, taking the lowest
                    ' NaibuTorihikiKbn first. The result is Nothing when none match.
                    miHojo =
                        (From m As CmmTorihikisakiData.M_CmmTorihikisakiRow In TorihikisakiData.M_CmmTorihikisaki
                         Where m.Torihikisaki_Code = removeShiwake.InvoiceNumber
                         Order By m.NaibuTorihikiKbn).FirstOrDefault
                    CheckShiwakeInvoice(removeShiwake.InvoiceNumber, kari, kashi, miHojo, webInvoiceNumberResult)
                End If
            End If
            ' Removal comes after the invoice check because that check reads the row's invoice
            ' number.
            ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.RemoveV_ZaiShiwakeJishoMeisaiRow(removeShiwake)
            If ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Count = 0 Then
                ShiwakeJishoMeisai.Dispose()
                ShiwakeJishoMeisai = Nothing
            End If
        End If

        SetActiveControlBackColor()

        ' The dictionary panel is shown again only when it is in use and no citing is pending.
        If IsUseShiwakeJisho() AndAlso JishoInyoKbn = False Then
            pnlShiwakeJisho.Visible = True
        Else
            pnlShiwakeJisho.Visible = False
        End If

        ' Outside insert mode, the grid is moved to the displayed voucher's row, found by its
        ' serial number.
        If CurrentInputAreaMode <> InputAreaMode.Insert Then
            Dim currentRowIndex As Integer
            currentRowIndex = GetShiwakeDenpyoIndexByMotochoResult(tempShiwake.SerialNumber)

            SetMotochoPosition(currentRowIndex)
        End If

        ' The related-summary guide is redrawn only when its invoice flag actually changes, to
        ' match the current invoice control setting.
        If uclTekiyo.IsShowGuide Then
            If TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideRensoTekiyo Then
                If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Invoice) Then
                    If RensoTekiyoGuide.IsInvoiceTokurei = False Then
                        Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                        Me.RensoTekiyoGuide.ShowGuide()
                    End If
                Else
                    If RensoTekiyoGuide.IsInvoiceTokurei = True Then
                        Me.RensoTekiyoGuide.IsInvoiceTokurei = False
                        Me.RensoTekiyoGuide.ShowGuide()
                    End If
                End If
            End If
        End If

        ' The previous summary comes from PreShiwakeDenpyo only when the current index is above 0.
        ' The first voucher, or a missing previous one, gets an empty string.
        If CurrentDenpyoIndex > 0 Then
            Dim tempBehindShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
            If tempBehindShiwake IsNot Nothing Then
                uclTekiyo.MaeTekiyo = tempBehindShiwake.Tekiyo
            Else
                uclTekiyo.MaeTekiyo = String.Empty
            End If
        Else
            uclTekiyo.MaeTekiyo = String.Empty
        End If

    End Sub

#End Region

#End Region

End Class
