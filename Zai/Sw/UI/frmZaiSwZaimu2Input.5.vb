' Builds the journal-entry grid's layout and decides how the input area behaves for the selected
' months. InitShiwakeDenpyoTemplate edits a copy of the grid template and loads it back through a
' memory stream. It sets up image combo editors, shows or hides rows and columns by the basic-info
' row setting, and can apply form colors and a font adjustment. It then stores the total
' row-header height in MRowHeight. The other methods load month flags and journal data from the
' data holder or the logic gateway, choose Add, Reference or Disabled mode from the selected
' months' states, and decide whether a journal row is reference-only.
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Globalization
Imports System.Threading
Imports System.IO
Imports System.Drawing.Drawing2D
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data


Partial Public Class frmZaiSwZaimu2Input
    Inherits frmZaiSwZaimu2InputBase

#Region " Windows Form デザイナで生成されたコード "

#End Region

#Region "定数・変数宣言"

#End Region

#Region " スプレッドを初期化します"

    ''' <summary>
    ''' シート（データグリッド）を初期化します
    ''' </summary>
    Private Sub InitShiwakeDenpyoTemplate()
        ' The grid's own template is cloned, and every change below is made on the copy. The copy
        ' reaches the grid only through the Save and LoadTemplate calls at the end of the method.
        Dim tmpTemplateMR As GrapeCity.Win.ElTabelle.Template = DirectCast(dgdShiwakeDenpyo.Template.Clone(), GrapeCity.Win.ElTabelle.Template)
        Dim cboComboItem1 As GrapeCity.Win.ElTabelle.Editors.ComboItem, i As Integer

        '---- 分類 -----
        Dim cboCombo1 As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
        cboCombo1.Editable = False
        cboCombo1.DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.OwnerDraw
        cboCombo1.TextBoxStyle = GrapeCity.Win.ElTabelle.Editors.TextBoxStyle.ComboBox
        cboCombo1.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Automatic
        cboCombo1.ImageWidth = 40

        ' One combo item is added per image in the list, and both Value and Content are the
        ' image's index as a string. For example, the fourth image gets "3", so a cell value of
        ' "3" draws that image.
        For i = 0 To ClipNoteImageList.Images.Count - 1
            cboComboItem1 = New GrapeCity.Win.ElTabelle.Editors.ComboItem
            cboComboItem1.Value = i.ToString
            cboComboItem1.Content = i.ToString
            cboComboItem1.Image = ClipNoteImageList.Images(i)
            cboCombo1.Items.Add(cboComboItem1)
        Next i
        tmpTemplateMR.Cells(20, 2).Editor = cboCombo1

        cboCombo1.ImageWidth = 30
        tmpTemplateMR.Cells(2, 1).Editor = cboCombo1

        ' Only "0" and "1" are handled. Any other ShiwakeRowKbn leaves row 2, cell (0,1) and the
        ' widths of columns 1 to 3 as they are in the template. Row 0 of M_ZaiBasicInfo must
        ' exist, or indexing it fails.
        If BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("0") = True Then
            '---- 科目分類 ------------------------------------------
            tmpTemplateMR.Cells.SetRowHeight(2, 0)
            ' In mode "0", cell (0,1) is bound to KessanKbnName and shown as plain text, and row 2
            ' above is collapsed to height 0.
            tmpTemplateMR.Cells(0, 1).DataField = "KessanKbnName"
            tmpTemplateMR.Cells(0, 1).Editor = New GrapeCity.Win.ElTabelle.Editors.TextEditor

            '---- Fintech --------------------------------------------
            Dim cboCombo2 As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
            cboCombo2.Editable = False
            cboCombo2.DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.OwnerDraw
            cboCombo2.TextBoxStyle = GrapeCity.Win.ElTabelle.Editors.TextBoxStyle.ComboBox
            cboCombo2.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Automatic
            cboCombo2.ImageWidth = 15

            Dim cboComboItem2 As GrapeCity.Win.ElTabelle.Editors.ComboItem, j As Integer
            ' This builds the same index-to-image pattern as the first combo, using
            ' FintechImageList for cell (3,1).
            For j = 0 To FintechImageList.Images.Count - 1
                cboComboItem2 = New GrapeCity.Win.ElTabelle.Editors.ComboItem
                cboComboItem2.Value = j.ToString
                cboComboItem2.Content = j.ToString
                cboComboItem2.Image = FintechImageList.Images(j)
                cboCombo2.Items.Add(cboComboItem2)
            Next j
            tmpTemplateMR.Cells(3, 1).Editor = cboCombo2

            '---- 分類 科目名はいらない -------------------------------
            tmpTemplateMR.Cells.SetColumnWidth(1, 0)
            ' Column 1 is hidden with width 0, while columns 2 and 3 take the widths held in
            ' column2Width and column3Width. Mode "1" does the reverse.
            tmpTemplateMR.Cells.SetColumnWidth(2, column2Width)
            tmpTemplateMR.Cells.SetColumnWidth(3, column3Width)

        ElseIf BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("1") = True Then
            '---- 仕訳行数　------------------------------------------
            tmpTemplateMR.Cells.SetRowHeight(2, tmpTemplateMR.Cells.GetRowHeight(1))
            ' In mode "1", the cell loses its data binding and gets the lock-image combo below
            ' instead of the text editor. Row 2 is given the same height as row 1, so it becomes
            ' visible.
            tmpTemplateMR.Cells(0, 1).DataField = String.Empty

            '--------- セキュリティ -----------------------------------------------

            Dim cboCombo2 As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
            cboCombo2.Editable = False
            cboCombo2.DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.OwnerDraw
            cboCombo2.TextBoxStyle = GrapeCity.Win.ElTabelle.Editors.TextBoxStyle.ComboBox
            cboCombo2.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Automatic
            cboCombo2.ImageWidth = 17

            ' This combo has a single item, "1", so only that value draws the first lock image.
            Dim cboComboItem2 As New GrapeCity.Win.ElTabelle.Editors.ComboItem
            cboComboItem2.Value = "1"
            cboComboItem2.Content = "1"
            cboComboItem2.Image = LockImageList.Images(0)
            cboCombo2.Items.Add(cboComboItem2)
            tmpTemplateMR.Cells(0, 1).Editor = cboCombo2

            tmpTemplateMR.Cells.SetColumnWidth(1, column1Width)
            tmpTemplateMR.Cells.SetColumnWidth(2, 0)

            tmpTemplateMR.Cells.SetColumnWidth(3, 0)

        End If

        ' Thin borders are applied to the whole range first, and then the Full top borders are
        ' restored on specific cells. Reversing this order would let the thin pass overwrite the
        ' restored lines.
        If isFormColorChange = True Then

            'Cells全体の色を指定します。
            tmpTemplateMR.Cells.BackColor = formBackColor
            tmpTemplateMR.Cells.ForeColor = formForeColor
            'Cells全体の線をＳＩ色にします。
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(0, 0, dgdShiwakeDenpyo.MaxColumns - 1, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.All)
            '仕訳の発生日だけ線を戻します
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(1, 0, 1, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            '科目の上の線を戻します
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(2, 0, 2, 0), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(2, 1, 2, 1), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(2, 2, 2, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            'Keyコードの上の線を戻します
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(4, 0, 4, 1), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(4, 2, 4, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            '摘要欄の上の線を戻します
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(6, 0, 6, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            '備考1の上の線を戻します。
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(11, 0, 11, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            '備考２５の上の線を戻します。
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(16, 0, 16, 1), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(16, 2, 16, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            '見出１の上の線を戻します。
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(18, 0, 18, 1), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            tmpTemplateMR.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(18, 2, 18, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Full), GrapeCity.Win.ElTabelle.Borders.Top)
            'EdgeLineをSIにします。
            tmpTemplateMR.Cells.EdgeLine = New GrapeCity.Win.ElTabelle.GridLine(GrapeCity.Win.ElTabelle.GridLineStyle.Default, formSingleBorderColor)
            '金額欄の数字の負の色を黒にします

            Dim tmpNumberEditor As GrapeCity.Win.ElTabelle.Editors.NumberEditor
            ' Cells (16,0) and (17,2) must already hold NumberEditor instances. Otherwise
            ' DirectCast throws, or for an empty editor the next line fails on Nothing. The editor
            ' is assigned back after changing NegativeColor so the cell holds the modified editor.
            tmpNumberEditor = DirectCast(tmpTemplateMR.Cells(16, 0).Editor, GrapeCity.Win.ElTabelle.Editors.NumberEditor)
            tmpNumberEditor.NegativeColor = formForeColor
            tmpTemplateMR.Cells(16, 0).Editor = tmpNumberEditor
            tmpNumberEditor = DirectCast(tmpTemplateMR.Cells(17, 2).Editor, GrapeCity.Win.ElTabelle.Editors.NumberEditor)
            tmpNumberEditor.NegativeColor = formForeColor
            tmpTemplateMR.Cells(17, 2).Editor = tmpNumberEditor

            ' The white text on cell (19,2) is applied only when ShiwakeColor is "2" and the
            ' form-color branch is active.
            If Me.ShiwakeInputBaseDataHolder.ShiwakeColor.Equals("2") = True Then
                tmpTemplateMR.Cells(19, 2).ForeColor = Color.White
            End If
        End If

        'フォーム自動倍率拡大率対応---------------------------
        If CType(Me.ShiwakeInputBaseDataHolder.FormExpansionType, ZaiFwShiwakeInputBaseDataHolder.EnumExpansionType) <> ZaiFwShiwakeInputBaseDataHolder.EnumExpansionType.NoExpansion Then
            '摘要行はフォントをサイズアップしているので、書式設定しなおし
            Dim tmpFont_Tekiyo As Font = tmpTemplateMR.Cells(18, 2).Font
            ' The font keeps its name but drops two points, so 11 becomes 9. Its style is not
            ' carried over. A font of 2 points or less would give a non-positive size, which the
            ' Font constructor rejects.
            tmpTemplateMR.Cells(18, 2).Font = New Font(tmpFont_Tekiyo.Name, tmpFont_Tekiyo.Size - 2)
        End If
        '----------------------------------------------------------------------------------
        Dim ms As New System.IO.MemoryStream
        ' Saving the edited template to a stream and loading it into the grid is what applies all
        ' of the changes above.
        GrapeCity.Win.ElTabelle.TemplateFileProcessor.Save(ms, tmpTemplateMR)
        Me.dgdShiwakeDenpyo.LoadTemplate(ms)

        ' MRowHeight is reset before summing so that a repeated call does not add onto the old
        ' total. For example, three row headers of 20, 20 and 18 give 58.
        MRowHeight = 0 '行高さを初期化
        Dim row As Integer
        For row = 0 To Me.dgdShiwakeDenpyo.Template.RowHeaders.MaxRows - 1
            MRowHeight += Me.dgdShiwakeDenpyo.Template.RowHeaders(0, row).Size.Height
        Next row
    End Sub

#End Region

#Region " 入力処理区分・当該月選択がされているかどうかを調べます"

    ''' <summary>
    ''' 入力処理区分・当該月選択がされているかどうかを調べます
    ''' </summary>
    Protected Overrides Function IsSelectedNoKakuteiTsuki() As Boolean
        ' Only indices 1 to 16 are checked here, even though GetDataFromDataHolder clears 0 to 16.
        ' The loop returns True at the first selected month whose state is none of the five
        ' finalized states. If month 3 is Kakutei and month 4 is unfinalized, both selected, it
        ' returns True at 4. No selection, or only finalized months, gives False.
        Dim i As Integer
        For i = 1 To 16
            If True = Me(i) Then
                If ZaiFwGetsujiSelector.TsukiState.Kakutei <> Me.GetsujiButtonDecisionState(i) Then
                    If ZaiFwGetsujiSelector.TsukiState.KessanKakute <> Me.GetsujiButtonDecisionState(i) Then
                        If ZaiFwGetsujiSelector.TsukiState.KessanSetteiKanryou <> Me.GetsujiButtonDecisionState(i) Then
                            If ZaiFwGetsujiSelector.TsukiState.KichoKakutei <> Me.GetsujiButtonDecisionState(i) Then
                                If ZaiFwGetsujiSelector.TsukiState.TsukihkutjKakutei <> Me.GetsujiButtonDecisionState(i) Then
                                    Return True
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next i

        Return False
    End Function

#End Region

#Region " 入力エリアを初期化します"

    ''' <summary>
    ''' 入力エリアを初期化します
    ''' </summary>
    Private Sub InitInputArea()

        ' ⑥固定項目非表示
        If FixKomokuKbn Then
            ' Fixed items are released before the mode is chosen, so the input area is reset from
            ' a non-fixed state.
            Me.ReleaseFixKomoku()
        End If
        ' ⑥　ここまで

        If 0 = GetsujiSelector1.GetSelectedCount() Then
            ' The mode is chosen in this order. No month selected gives Disabled. Any selected
            ' unfinalized month gives Add. Otherwise the mode is Reference if the view has rows,
            ' and Disabled if it is empty.
            Me.CurrentInputAreaMode = InputAreaMode.Disabled
        Else
            If Me.IsSelectedNoKakuteiTsuki() Then
                Me.CurrentInputAreaMode = InputAreaMode.Add
            Else
                If 0 < Me.ShiwakeDataView.Count Then
                    Me.CurrentInputAreaMode = InputAreaMode.Reference
                Else
                    Me.CurrentInputAreaMode = InputAreaMode.Disabled
                End If
            End If
        End If

        ' ReSetInputArea is called only after CurrentInputAreaMode has been settled in every
        ' branch.
        ReSetInputArea(False)
    End Sub

#End Region

#Region " データをＤＢからデータホルダーから取得します"

    ''' <summary>
    ''' データをＤＢからデータホルダーから取得します
    ''' </summary>
    Private Sub GetDataFromDataHolder()
        ' With no data holder, the method returns and leaves the current fields and month flags
        ' unchanged.
        If Me.DataHolder Is Nothing Then
            Exit Sub
        End If

        ' The holder must wrap a ZaiSwZaimu2InputHolder inside a ZaiFwShiwakeInputBaseDataHolder.
        ' Otherwise DirectCast throws.
        Dim holder As ZaiSwZaimu2InputHolder = DirectCast(DirectCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder, ZaiSwZaimu2InputHolder)

        Me.ShiwakeInterfaceData = holder.ShiwakeInterfaceData
        Me.IsAddedBunsan = holder.IsAddedBunsan
        Me.jigyoNendoData = holder.JigyoNendoData     '事業年度情報

        Dim i As Integer
        ' All flags from 0 to 16 are cleared first, so only the holder's range is left selected
        ' afterwards.
        For i = 0 To 16
            Me(i) = False
        Next i

        ' Values 0 and 1 select their combo item, set the inclusive From-to-To range and redraw
        ' the buttons. Value 2 only selects the combo item, so all flags stay cleared. Any other
        ' value leaves the combo untouched.
        Select Case holder.ShoriTsukiKbn
            Case 0
                GetsujiSelector1.ComboSelectItem = Me.ShoritsukiKbnStringGetsuji
                Dim j As Integer
                ' The range is inclusive, so From 4 and To 6 set indices 4, 5 and 6. If From is
                ' greater than To, nothing is set.
                For j = holder.FromShoriTsukisu To holder.ToShoriTsukisu
                    Me(j) = True
                Next j
                GetsujiSelector1.DrawNowStateButton()
            Case 1
                GetsujiSelector1.ComboSelectItem = Me.ShoritsukiKbnStringGetsujiKessan

                Dim j As Integer
                For j = holder.FromShoriTsukisu To holder.ToShoriTsukisu
                    Me(j) = True
                Next j
                GetsujiSelector1.DrawNowStateButton()
            Case 2
                GetsujiSelector1.ComboSelectItem = Me.ShoritsukiKbnStringNenji
        End Select
    End Sub

    ''' <summary>
    ''' ＤＢからデータを取得します
    ''' </summary>
    Private Sub GetDataFromDataBase()

        '対象とする事業年度情報を取得
        Me.jigyoNendoData = TsukisuCalcGW.GetJigyoNendoDBLess(Me.UserContext, Me.ShiwakeInputStartMonth)

    End Sub

    ''' <summary>
    ''' データを業務ロジックから取得します
    ''' </summary>
    Private Sub GetDataFromLogic()
        ' **************行ロック機能追加 1 str***************************
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("ja-JP", False)
        ' The thread's culture and UI culture are both set to ja-JP without user overrides before
        ' any data is loaded.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("ja-JP", False)
        ' **************行ロック機能追加 1 end***************************

        If Me.MainInputKbn = True OrElse Me.SubInputKbn = True Then
            ' In main or sub input mode, the journal list is cached on the base data holder. The
            ' first call fetches it, and later calls reuse the cached list and re-sort it.
            Me.ShiwakeInterfaceData = New ZaiSwShiwakeInterfaceData

            Me.ShiwakeInterfaceData.Hyojikeishiki = 0
            Me.ShiwakeInterfaceData.ChoboInfoDs = Nothing
            If Me.ShiwakeInputBaseDataHolder.TannitsuInfoDs Is Nothing Then
                Dim tmpTsukiData As CZaiTsukisuData = TsukisuCalcGW.GetTsukiInfoDBLess(Me.UserContext, 1, Me.ShiwakeInputStartMonth)
                ' The date range runs from the earliest KikanFrom to the latest KikanTo among
                ' months with ShiwakeInputUmu set. If no month qualifies, Compute returns DBNull
                ' and CDate throws.
                Dim fromDate As Date = CDate(tmpTsukiData.C_ZaiTsukisu.Compute("MIN(KikanFrom)", "ShiwakeInputUmu = True"))
                Dim toDate As Date = CDate(tmpTsukiData.C_ZaiTsukisu.Compute("MAX(KikanTo)", "ShiwakeInputUmu = True"))
                Me.ShiwakeInterfaceData.TannitsuInfoDs = (New ZaiSwSuitochoInputLogicGW).GetShiwakeListBySerialNumber(Me.UserContext, fromDate, toDate, 0, Me.BasicInfoData, Nothing)
                ' The fetched set is stored back on the base holder, so the next call takes the
                ' Else branch.
                Me.ShiwakeInputBaseDataHolder.TannitsuInfoDs = Me.ShiwakeInterfaceData.TannitsuInfoDs
            Else
                Me.ShiwakeInterfaceData.TannitsuInfoDs = Me.ShiwakeInputBaseDataHolder.TannitsuInfoDs
                SortTannitsuData()
            End If

        Else
            Me.ShiwakeInterfaceData = New ZaiSwShiwakeInterfaceData

            ' Outside main and sub input, the form works on an empty journal set. In both
            ' branches, AcceptChanges below then marks the loaded rows as unchanged.
            Me.ShiwakeInterfaceData.TannitsuInfoDs = New CZaiTannitsuInfoData

            Me.ShiwakeInterfaceData.Hyojikeishiki = 0
        End If

        '仕訳情報
        ' **************初期行に挿入できないバグ修正　4 str*******************
        Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()
        ' **************初期行に挿入できないバグ修正　4 end*******************
    End Sub

#End Region

#Region "参照伝票か＜オーバーライド＞"

    ''' <summary>
    ''' The row is editable (False) only when every check clears in this order: the date is not
    ''' finalized, the row is not deleted, the date is not flagged by GetUseOtherUserFlg, and
    ''' GetChangeUnFixLock(0) is False. Any failed check falls through to True.
    ''' </summary>
    Protected Overrides Function IsReferenceDenpyo(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As Boolean

        Dim KakuteiFlg As Boolean
        ' KiKbn is converted to Integer for the gateway call. The finalized-date check uses the
        ' row's month and day together with the start month and ShiwakeKakuteiTsukiData.
        KakuteiFlg = TsukisuCalcGW.IsKakuteiGappiDBLess(Me.UserContext, CType(Me.KiKbn, Integer), _
                                                      rowTannitsu.DenpyoMonth, rowTannitsu.DenpyoDay, Me.ShiwakeInputStartMonth, Me.ShiwakeKakuteiTsukiData)

        If KakuteiFlg = False Then
            If Not rowTannitsu.DeleteKbn Then
                If Not Me.GetUseOtherUserFlg(rowTannitsu.DenpyoMonth, rowTannitsu.DenpyoDay) Then
                    If Me.GetChangeUnFixLock(0) = False Then
                        Return False
                    End If
                End If
            End If
        End If

        Return True
    End Function

#End Region

End Class
