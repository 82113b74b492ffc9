' Implements the voucher grid template setup and the add, update, delete and recover actions of a
' journal-style input form. Each action sets codes on a `C_ZaiTannitsuInfoRow` (`DeleteKbn`,
' `ActionKbn`, `SakuseiKbn`, `KoshinKbn`) and copies input-area values onto it. It then rebuilds
' the split-table data through `ConvertTannitsuToShiwake` and posts the dataset through
' `ZaiSwSuitochoLogicGW`, replacing `TannitsuInfoDs` with the returned dataset.
' `modifiedSerialNumber`, `IsAddedBunsan` and `MyDataHolder.IsModified` carry change state across
' these calls. Insert mode also keeps `ShiwakeSearchKekkaInfoData` row order and `InputSortNumber`
' values aligned with the new row.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSwNikkichoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwZaimu2InputBase

    ''' <summary>日記帳表示番号</summary>
    ''' <param name="serialNumber">伝票番号</param>
    Private Function GetShiwakeDenpyoIndex(Optional ByVal serialNumber As Integer = 0) As Integer

        ' A `serialNumber` of zero or less returns 0 without scanning.
        If serialNumber > 0 Then

            Dim sData As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow

            ' Scans `ShiwakeDataView` in view order, so the result is a position in the view, not
            ' an index in the underlying table.
            For i As Integer = 0 To ShiwakeDataView.Count - 1
                sData = ShiwakeDataView(i).Row
                If sData.SerialNumber = serialNumber Then
                    Return i
                End If
            Next
        End If

        ' Also reached when no row matches, so callers cannot tell "not found" apart from the
        ' first row.
        Return 0
    End Function

    ''' <summary>分訳表テンプレート初期化</summary>
    ''' <remarks>分訳表テンプレートを初期化する</remarks>
    Private Sub InitNikkiChoTemplate()

        '分訳表テンプレートを取得
        Dim tp As GrapeCity.Win.ElTabelle.Template = dgdNikkiChoList.Template.Clone()
        ' One variable is reused across both loops below, but each iteration assigns a fresh
        ' `ComboItem`.
        Dim itm As GrapeCity.Win.ElTabelle.Editors.ComboItem
        ' Non-editable combo whose item value and text are both the image index as a string. A
        ' cell value of "3" therefore shows image 3 of `ClipNoteImageList`. An empty image list
        ' yields a combo with no items.
        Dim cboedtClip As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
        Dim ms As System.IO.MemoryStream

        With cboedtClip
            .Editable = False
            .DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.ImageAndText
            .TextBoxStyle = GrapeCity.Win.ElTabelle.Editors.TextBoxStyle.Standard
            .ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Always
            .ImageWidth = 30
            With .Items
                For i As Integer = 0 To ClipNoteImageList.Images.Count - 1
                    itm = New GrapeCity.Win.ElTabelle.Editors.ComboItem()
                    itm.Value = i.ToString()
                    itm.Content = i.ToString()
                    itm.Image = ClipNoteImageList.Images(i)
                    .Add(itm)
                Next
            End With
        End With

        ' The clip combo goes to template cell (0,1), and the fintech combo below goes to (1,1).
        tp.Cells(0, 1).Editor = cboedtClip

        Dim cboedtFintech As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
        With cboedtFintech
            .Editable = False
            .DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.ImageAndText
            .TextBoxStyle = GrapeCity.Win.ElTabelle.Editors.TextBoxStyle.Standard
            .ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Always
            .ImageWidth = 15
            With .Items
                For i As Integer = 0 To FintechImageList.Images.Count - 1
                    itm = New GrapeCity.Win.ElTabelle.Editors.ComboItem()
                    itm.Value = i.ToString()
                    itm.Content = i.ToString()
                    itm.Image = FintechImageList.Images(i)
                    .Add(itm)
                Next
            End With
        End With

        tp.Cells(1, 1).Editor = cboedtFintech

        ' Colors, borders and the negative-number color change only when `isFormColorChange` is
        ' set. Otherwise the cloned template keeps its existing appearance.
        If isFormColorChange Then
            tp.Cells.BackColor = formBackColor
            tp.Cells.ForeColor = formForeColor

            '外枠線色設定
            tp.Cells.SetBorder(New TRange(0, 0, dgdNikkiChoList.MaxColumns - 1, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Thick), Borders.All)

            '行間の罫線を色を変更する
            tp.Cells.SetBorder(New TRange(2, 0, 2, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Bottom)          '[No]-[取引日]行
            tp.Cells.SetBorder(New TRange(4, 0, 4, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Bottom)          '[摘要]-[借入先]行
            tp.Cells.SetBorder(New TRange(6, 0, 6, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Bottom)          '[勘定科目]-[起債金額]行
            tp.Cells.SetBorder(New TRange(7, 0, 7, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Bottom)          '[元利均等年数]-[内高相当額]行
            tp.Cells.SetBorder(New TRange(9, 0, 9, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Bottom)          '[うち一般財源]-[積立金額]行
            tp.Cells.SetBorder(New TRange(10, 0, 10, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Bottom)          '[うち一般財源]-[繰入金額]行
            tp.Cells.SetBorder(New TRange(11, 0, 11, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Bottom)          '[うち一般財源]-[過年度調定]行

            '編集枠線色設定
            tp.Cells.EdgeLine = New GrapeCity.Win.ElTabelle.GridLine(6, formSingleBorderColor)

            ' Takes the editor in cell (10,0) as a `NumberEditor` so negative values are drawn in
            ' the form foreground color. The editor is then assigned back to the cell.
            Dim numedt As GrapeCity.Win.ElTabelle.Editors.NumberEditor = tp.Cells(10, 0).Editor
            numedt.NegativeColor = formForeColor
            tp.Cells(10, 0).Editor = numedt
        End If

        '分訳表テンプレートセット
        ms = New IO.MemoryStream()
        ' The modified clone is serialized to a memory stream, and the grid picks it up through
        ' `LoadTemplate` rather than by assigning `tp` directly.
        GrapeCity.Win.ElTabelle.TemplateFileProcessor.Save(ms, tp)
        dgdNikkiChoList.LoadTemplate(ms)

    End Sub
    ''' <summary>
    ''' Puts the input area into Edit mode and resets it, passing False to `ReSetInputArea`.
    ''' </summary>
    Private Sub InitInputArea()
        Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Edit
        Me.ReSetInputArea(False)
    End Sub
    ''' <summary>伝票削除</summary>
    Private Sub DeleteShiwakeDenpyo()
        ' Logical deletion: the current row stays in the table, marked with `DeleteKbn` True and
        ' `ActionKbn` "2".
        Dim dataRowDelete As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeDenpyo
        With dataRowDelete
            .DeleteKbn = True
            .DeleteKbnName = "削"
            .ActionKbn = "2"
            .SakuseiKbn = "0"
            ' A null `KoshinKbn` is treated as "1", so such rows are recorded in
            ' `modifiedSerialNumber`. Rows with "0" are not recorded.
            If .IsKoshinKbnNull Then
                .KoshinKbn = "1"
            End If
            If .KoshinKbn <> "0" Then
                ' Keeps `modifiedSerialNumber` free of duplicates.
                If Not modifiedSerialNumber.Contains(.SerialNumber) Then
                    modifiedSerialNumber.Add(.SerialNumber)
                End If
            End If
        End With

        '単一テーブルデータを分訳テーブルに復元
        Me.ConvertTannitsuToShiwake(dataRowDelete)

        'データベースへの登録
        Call Me.CallEntryTempTannitsuInfoEditData()

        Call Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

    End Sub
    ''' <summary>伝票復活</summary>
    Private Sub RecoveryShiwakeDenpyo()
        ' Mirrors the delete path but clears the deletion marks and uses `ActionKbn` "1", the same
        ' value the update path uses.
        Dim dataRowDelete As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeDenpyo
        With dataRowDelete
            .DeleteKbn = False
            .SetDeleteKbnNameNull()
            .ActionKbn = "1"
            .SakuseiKbn = "0"
            If .IsKoshinKbnNull Then
                .KoshinKbn = "1"
            End If
            If .KoshinKbn <> "0" Then
                If Not modifiedSerialNumber.Contains(.SerialNumber) Then
                    modifiedSerialNumber.Add(.SerialNumber)
                End If
            End If
        End With

        '単一テーブルデータを分訳テーブルに復元
        Me.ConvertTannitsuToShiwake(dataRowDelete)

        'データベースへの登録
        Call Me.CallEntryTempTannitsuInfoEditData()

    End Sub

    ''' <summary>伝票追加</summary>
    Private Sub AddInputDenpyo()

        '単一テーブルデータを追加
        Dim dataRowInput As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = _
            ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow
        ' The new row is filled here before any table holds it. It is added only in Add or Insert
        ' mode below.
        dataRowInput.JimushoID = Me.UserContext.JimushoID
        dataRowInput.NaibuID = Me.UserContext.Komonsaki.NaibuID
        ' The next serial is the table maximum plus one. For example, a maximum of 41 gives 42.
        dataRowInput.SerialNumber = Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(
            ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("Max(SerialNumber)", "")) + 1
        dataRowInput.DeleteKbn = False
        dataRowInput.SetDeleteKbnNameNull()
        dataRowInput.ActionKbn = "0"
        dataRowInput.InputStyleKbn = "0"
        dataRowInput.ModeKbn = "0"
        ' `SakuseiKbn` is "0" when either `MainInputKbn` or `SubInputKbn` is set, and "1"
        ' otherwise.
        If Me.MainInputKbn OrElse Me.SubInputKbn Then
            dataRowInput.SakuseiKbn = "0"
        Else
            dataRowInput.SakuseiKbn = "1"
        End If
        ' A fresh row starts with `KoshinKbn` "0", unlike the edit paths, which default a null to
        ' "1".
        If dataRowInput.IsKoshinKbnNull Then
            dataRowInput.KoshinKbn = "0"
        End If

        ' Copies the input-area values onto the row. The returned row is the one used from here
        ' on.
        dataRowInput = Me.GetInputAreaTannitsuDenpyo(dataRowInput)

        '分訳テーブルにデータを追加
        If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add Then
            '入力順番連番付け
            Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(dataRowInput)
            ' Add mode numbers input order with insert index 0 and replaces `ShiwakeInterfaceData`
            ' with the gateway's result.
            Dim logicGW As New ZaiSwShiwakeInputLogicGW()
            Me.ShiwakeInterfaceData = logicGW.GetInputOrderNumberingDBLess(Me.UserContext, CInt(Me.KiKbn), 0, Me.ShiwakeInterfaceData, Me.jigyoNendoData, Me.BunsanMaxInputSortNumber)

            '検索結果テーブルへの新規追加
            Dim dataRowSearch As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = _
                ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.NewC_ZaiShiwakeSearchKekkaInfoRow
            ' The search-result row carries only the key columns and is appended at the end.
            dataRowSearch.JimushoID = dataRowInput.JimushoID
            dataRowSearch.NaibuID = dataRowInput.NaibuID
            dataRowSearch.SerialNumber = dataRowInput.SerialNumber
            Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.AddC_ZaiShiwakeSearchKekkaInfoRow(dataRowSearch)

            '単一テーブルデータを分訳テーブルに復元
            Me.ConvertTannitsuToShiwake(dataRowInput)

        ElseIf Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert Then
            ' In any mode other than Add or Insert, no row is added to either table, but the
            ' add-data posting below still runs.
            Dim currentDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeDenpyo
            ' The target position is the current voucher's `InputSortNumber`, plus one when
            ' inserting after it. For example, 5 gives 6 for after and 5 for before.
            Dim dataViewInsertIndex As Integer = currentDenpyo.InputSortNumber + If(Me.isInsertPositionAfter, 1, 0)
            Call Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(dataRowInput)
            Dim logicGW As New ZaiSwShiwakeInputLogicGW()
            Me.ShiwakeInterfaceData = logicGW.GetInputOrderNumberingDBLess(Me.UserContext, CInt(Me.KiKbn), dataViewInsertIndex, Me.ShiwakeInterfaceData, Me.jigyoNendoData, Me.BunsanMaxInputSortNumber)
            ' Search rows at or beyond the target position shift up by one. With a target of 6,
            ' rows numbered 6 and 7 become 7 and 8.
            For Each kekkaRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Where(Function(x) x.InputSortNumber >= dataViewInsertIndex)
                kekkaRow.InputSortNumber += 1
            Next

            ' Set after the numbering call, so the new row ends with the target position whatever
            ' the numbering assigned.
            dataRowInput.InputSortNumber = dataViewInsertIndex

            Dim dataRowSearch As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = _
                ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.NewC_ZaiShiwakeSearchKekkaInfoRow
            dataRowSearch.JimushoID = dataRowInput.JimushoID
            dataRowSearch.NaibuID = dataRowInput.NaibuID
            dataRowSearch.SerialNumber = dataRowInput.SerialNumber

            ' Finds the current voucher's search row by serial number so the new search row can be
            ' placed physically next to it.
            Dim currentDataRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = _
                Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.FirstOrDefault(Function(x) x.SerialNumber = currentDenpyo.SerialNumber)
            If currentDataRow IsNot Nothing Then
                Dim IndexOfcurrentDataRow As Integer = Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Rows.IndexOf(currentDataRow)
                ' If the row is not in the table's `Rows` collection, the new row is appended
                ' instead.
                If IndexOfcurrentDataRow = -1 Then
                    Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.AddC_ZaiShiwakeSearchKekkaInfoRow(dataRowSearch)
                Else
                    ' For example, if the current row is at index 9 of 10 and the insert goes
                    ' after it, 10 is not less than the count, so the row is appended.
                    IndexOfcurrentDataRow += If(Me.isInsertPositionAfter, 1, 0)
                    If IndexOfcurrentDataRow >= Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Rows.Count Then
                        Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.AddC_ZaiShiwakeSearchKekkaInfoRow(dataRowSearch)
                    Else
                        Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Rows.InsertAt(dataRowSearch, IndexOfcurrentDataRow)
                    End If
                End If
            Else
                ' If the current voucher has no search row, the new one is appended.
                Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.AddC_ZaiShiwakeSearchKekkaInfoRow(dataRowSearch)
            End If

            '単一テーブルデータを分訳テーブルに復元
            Me.ConvertTannitsuToShiwake(dataRowInput)
        End If
        '単一テーブルデータ登録
        Call Me.CallEntryTempTannitsuInfoAddData()
    End Sub
    ''' <summary>伝票更新情報設定</summary>
    Private Sub UpdateInputDenpyo(Optional ByVal isFusenOnly As Boolean = False)
        ' Editing a deleted voucher also revives it by clearing its deletion marks.
        Dim dataRowUpdate As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeDenpyo
        If dataRowUpdate.DeleteKbn Then
            dataRowUpdate.DeleteKbn = False
            dataRowUpdate.SetDeleteKbnNameNull()
        End If
        dataRowUpdate.ActionKbn = "1"
        dataRowUpdate.SakuseiKbn = "0"
        If dataRowUpdate.IsKoshinKbnNull Then
            dataRowUpdate.KoshinKbn = "1"
        End If

        ' Input-area values are applied after the codes are set. The `KoshinKbn` check below
        ' therefore sees the value after `GetInputAreaTannitsuDenpyo`.
        dataRowUpdate = Me.GetInputAreaTannitsuDenpyo(dataRowUpdate)

        If dataRowUpdate.KoshinKbn <> "0" Then
            If Not modifiedSerialNumber.Contains(dataRowUpdate.SerialNumber) Then
                modifiedSerialNumber.Add(dataRowUpdate.SerialNumber)
            End If
        End If

        '単一テーブルデータを分訳テーブルに復元
        Me.ConvertTannitsuToShiwake(dataRowUpdate)

        ' `isFusenOnly` is passed through unchanged to the edit posting.
        Me.CallEntryTempTannitsuInfoEditData(isFusenOnly)
    End Sub

    ''' <summary>仮単一テーブルに追加されたデータを一時単一テーブル(C_CharaTannitsuInfo)に登録する（DB登録）</summary>
    Private Sub CallEntryTempTannitsuInfoAddData()

        ' If no `jigyoNendoData` entry matches `KiKbn`, both dates stay at the `DateTime` default.
        Dim fromdate, todate As DateTime

        '事業年度取得
        For Each jigyo As ZaiFw6JigyoNendoData In jigyoNendoData
            ' Only the first period whose `KiKbn` matches is used.
            If jigyo.KiKbn = CInt(KiKbn) Then
                fromdate = jigyo.FromJigyoNendo
                todate = jigyo.ToJigyoNendo
                Exit For
            End If
        Next

        'DB登録処理
        Dim suitochoLogicGW As New ZaiSwSuitochoLogicGW
        ' The gateway returns a dataset that replaces `TannitsuInfoDs`. Row references taken
        ' before this call belong to the previous dataset object if a different one is returned.
        Me.ShiwakeInterfaceData.TannitsuInfoDs = suitochoLogicGW.EntryTempTannitsuInfoAddData _
                                                        (Me.UserContext, _
                                                         Me.ShiwakeInterfaceData.TannitsuInfoDs, _
                                                         fromdate, _
                                                         todate, _
                                                         Me.MainInputKbn Or Me.SubInputKbn, _
                                                         ZaiFwUIUtil.IsMultiUserEnable)

        ' Set after every add posting. The edit path sets the same flag.
        IsAddedBunsan = True
    End Sub

    ''' <summary>仮単一テーブルの更新データを一時単一テーブル(C_CharaTannitsuInfo)に登録する（DB登録）</summary>
    Private Sub CallEntryTempTannitsuInfoEditData(Optional ByVal isFusenOnly As Boolean = False)

        'DB登録処理
        Dim suitochoLogicGW As New ZaiSwSuitochoLogicGW
        ' The returned dataset replaces `TannitsuInfoDs` before the `ActionKbn` clean-up below
        ' runs on it.
        Me.ShiwakeInterfaceData.TannitsuInfoDs = suitochoLogicGW.EntryTempTannitsuInfoEditData _
                                                        (Me.UserContext, _
                                                         Me.ShiwakeInterfaceData.TannitsuInfoDs, _
                                                         isFusenOnly)

        Dim tempDataRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        '追加分のデータのactionKbnをNULLにする
        Dim dataRows() As DataRow = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select("ActionKbn Is Not Null")
        For Each dRow As DataRow In dataRows

            tempDataRow = CType(dRow, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
            tempDataRow.SetActionKbnNull()

        Next
        Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

        IsAddedBunsan = True

        ' Marks the form's data holder as modified after every edit posting.
        Me.MyDataHolder.IsModified = True
    End Sub

End Class
