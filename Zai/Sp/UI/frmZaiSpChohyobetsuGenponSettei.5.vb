' Keeps six grid sheets in step with two in-memory tables: the order table
' (M_ZaiChohyoOrderGenpon) and the inyo kamoku table (M_ZaiChohyoInyoKamokuGenpon). ColumnAdd must
' run first, because the other methods read and write the working columns it adds. Almost every
' method goes through SelectSheet, so hyoKbn picks which sheet is touched, and the two
' optUnuseKamoku flags pick whether the On or Off display-row and column fields are used. Row
' state is carried in KousinKbn: AddNaibuRecord writes 3, SetNaibuZaiChohyoInyoKamokuGenponData
' writes 0 or 1, and DeleteNaibuData writes 2. SortKamokuCode redraws one sheet row from the rows
' still in state 0 or 1 and rebuilds kamokuList to match.
Imports System.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSpChohyobetsuGenponSettei
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' Adds a placeholder inyo kamoku row keyed by the order row's IDs, with the order row's Renban
    ''' as GyoRenban. InyoKamokuNaibuID is 0, ShiyoKbn is "1" and KousinKbn is 3, so
    ''' SortKamokuCode's IN (0, 1) filter and DeleteShiyoKbnChange's &lt;&gt; 3 filter both skip
    ''' this row.
    ''' </summary>
    Private Sub AddNaibuRecord(zaiChohyoOrderRow As ZaiChohyoOrderGenponData.M_ZaiChohyoOrderGenponRow, renban As Integer, inyoKamokuKbn As Integer)

        ' The row is held as a plain DataRow so that the columns added by ColumnAdd can be set by
        ' name; if ColumnAdd has not run, Item("DisplayGyoRenbanOn") throws.
        Dim zaiChohyoInyoKamokuRow As DataRow = Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.NewM_ZaiChohyoInyoKamokuGenponRow

        zaiChohyoInyoKamokuRow.Item("JimushoID") = zaiChohyoOrderRow.JimushoID
        zaiChohyoInyoKamokuRow.Item("KamokuTaikeiNaibuID") = zaiChohyoOrderRow.KamokuTaikeiNaibuID
        zaiChohyoInyoKamokuRow.Item("ChohyoNumber") = zaiChohyoOrderRow.ChohyoNumber
        zaiChohyoInyoKamokuRow.Item("HyoKbn") = zaiChohyoOrderRow.HyoKbn
        zaiChohyoInyoKamokuRow.Item("GyoRenban") = zaiChohyoOrderRow.Renban
        zaiChohyoInyoKamokuRow.Item("InyoKamokuKbn") = inyoKamokuKbn
        zaiChohyoInyoKamokuRow.Item("InyoKamokuNaibuID") = 0
        ' Only the On display number is set, so DisplayGyoRenbanOff stays DBNull and no
        ' "DisplayGyoRenbanOff = n" filter matches this row.
        zaiChohyoInyoKamokuRow.Item("DisplayGyoRenbanOn") = renban
        zaiChohyoInyoKamokuRow.Item("ShiyoKbn") = "1"
        zaiChohyoInyoKamokuRow.Item("KousinKbn") = 3

        Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.AddM_ZaiChohyoInyoKamokuGenponRow(DirectCast(zaiChohyoInyoKamokuRow, ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow))

    End Sub

    ''' <summary>
    ''' Maps hyoKbn to a sheet with an offset of one (1 gives shtChohyoInyoKamoku0, 6 gives
    ''' shtChohyoInyoKamoku5); callers index straight into the result, so hyoKbn must lie in 1..6.
    ''' </summary>
    Private Function SelectSheet() As Framework.UI.JalnorexSheetEx

        Select Case hyoKbn
            Case 1
                Return Me.shtChohyoInyoKamoku0

            Case 2
                Return Me.shtChohyoInyoKamoku1

            Case 3
                Return Me.shtChohyoInyoKamoku2

            Case 4
                Return Me.shtChohyoInyoKamoku3

            Case 5
                Return Me.shtChohyoInyoKamoku4

            Case 6
                Return Me.shtChohyoInyoKamoku5

        End Select

        ' For any other hyoKbn, including 0, the result is Nothing, and callers such as
        ' SortKamokuCode would then throw NullReferenceException.
        Return Nothing

    End Function

    ''' <summary>
    ''' Switches drawing on all six sheets together, not just the one SelectSheet returns.
    ''' </summary>
    Private Sub RedrawSettei(ByVal redraw As Boolean)

        Me.shtChohyoInyoKamoku0.Redraw = redraw
        Me.shtChohyoInyoKamoku1.Redraw = redraw
        Me.shtChohyoInyoKamoku2.Redraw = redraw
        Me.shtChohyoInyoKamoku3.Redraw = redraw
        Me.shtChohyoInyoKamoku4.Redraw = redraw
        Me.shtChohyoInyoKamoku5.Redraw = redraw

    End Sub

    ''' <summary>
    ''' Adds the working columns to the two tables; calling it a second time throws
    ''' DuplicateNameException, because the names already exist.
    ''' </summary>
    Private Sub ColumnAdd()

        Dim gyoRenbanColumnOff As DataColumn
        Dim gyoRenbanColumnOn As DataColumn
        Dim columnOn As DataColumn
        Dim columnOff As DataColumn
        Dim kamokuCode As DataColumn
        Dim kamokuCodeChar As DataColumn
        Dim chohyoKamokuName As DataColumn
        Dim shiyoKbn As DataColumn
        Dim kousinKbn As DataColumn
        Dim displayGyoRenbanColumn As New DataColumn()

        With displayGyoRenbanColumn

            .ColumnName = "DisplayGyoRenban"
            .DataType = Type.GetType("System.Int32")

        End With

        ' DisplayGyoRenban is the only column added to the order table; everything after this goes
        ' to the inyo kamoku table.
        Me.ChohyoOrderGenponData.M_ZaiChohyoOrderGenpon.Columns.Add(displayGyoRenbanColumn)


        gyoRenbanColumnOn = New DataColumn

        With gyoRenbanColumnOn
            .ColumnName = "DisplayGyoRenbanOn"
            .DataType = Type.GetType("System.Int32")
        End With

        ' There are two display row numbers, one per optUnuseKamoku mode; GetGyoRenban and
        ' SortKamokuCode choose which one filters.
        Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.Columns.Add(gyoRenbanColumnOn)

        gyoRenbanColumnOff = New DataColumn

        With gyoRenbanColumnOff
            .ColumnName = "DisplayGyoRenbanOff"
            .DataType = Type.GetType("System.Int32")
        End With

        Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.Columns.Add(gyoRenbanColumnOff)


        ' ColumnOn and ColumnOff store the sheet column (4 or higher) that SortKamokuCode gave the
        ' kamoku in that mode.
        columnOn = New DataColumn
        With columnOn
            .ColumnName = "ColumnOn"
            .DataType = Type.GetType("System.Int32")
        End With
        Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.Columns.Add(columnOn)

        columnOff = New DataColumn
        With columnOff
            .ColumnName = "ColumnOff"
            .DataType = Type.GetType("System.Int32")
        End With

        Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.Columns.Add(columnOff)

        kamokuCode = New DataColumn
        With kamokuCode
            .ColumnName = "KamokuCode"
            .DataType = Type.GetType("System.Int32")
        End With
        Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.Columns.Add(kamokuCode)

        ' A text copy of the code used as the sort key in SortKamokuCode, so ordering is by
        ' characters: "1000" comes before "200".
        kamokuCodeChar = New DataColumn
        With kamokuCodeChar
            .ColumnName = "KamokuCodeChar"
            .DataType = Type.GetType("System.String")
        End With
        Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.Columns.Add(kamokuCodeChar)

        chohyoKamokuName = New DataColumn
        With chohyoKamokuName
            .ColumnName = "ChohyoKamokuName"
            .DataType = Type.GetType("System.String")
        End With
        Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.Columns.Add(chohyoKamokuName)

        shiyoKbn = New DataColumn
        With shiyoKbn
            .ColumnName = "ShiyoKbn"
            ' Declared Int32; the string values "0" and "1" written elsewhere are converted when
            ' they are assigned.
            .DataType = Type.GetType("System.Int32")
        End With
        ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.Columns.Add(shiyoKbn)

        kousinKbn = New DataColumn
        With kousinKbn
            .ColumnName = "KousinKbn"
            .DataType = Type.GetType("System.Int32")
            ' With a default of 0, rows that get no explicit KousinKbn still pass SortKamokuCode's
            ' IN (0, 1) filter.
            .DefaultValue = 0
        End With
        ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.Columns.Add(kousinKbn)

    End Sub

    ''' <summary>
    ''' Fills lstInyoKamoku with "code:name" entries for one sheet row, reading kamoku columns
    ''' 4..CellEnd left to right.
    ''' </summary>
    Private Sub ChangeLstInyoKamoku(ByVal selectRow As Integer)

        Dim clearRows As Integer
        Dim kamokuCode As Integer
        Dim kanjoKamokuRows As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow()

        Me.lstInyoKamoku.Items.Clear()


        For clearRows = 4 To Me.CellEnd

            kamokuCode = NullReplace.NInt(Me.SelectSheet()(clearRows, selectRow).Value)

            ' SortKamokuCode packs codes leftward from column 4, so the first cell that reads as 0
            ' marks the end of the list.
            If kamokuCode = 0 Then Exit For

            kanjoKamokuRows = Me.GetKanjoKamokuGenpon(kamokuCode)

            ' A code with no kanjo kamoku row ends the whole method: entries already added stay,
            ' and later columns are never read.
            If kanjoKamokuRows.Length = 0 Then Exit Sub

            ' {0,-4} left-aligns the code in four characters, so code 12 with name X becomes "12
            ' :X".
            Me.lstInyoKamoku.Items.Add(String.Format("{0,-4}:{1}", kamokuCode, kanjoKamokuRows(0).KamokuName))

        Next

    End Sub

    Private Function GetKanjoKamokuGenpon(ByVal kamokuCode As Integer) As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow()

        ' Builds the filter from the integer code; every matching row is returned, and callers use
        ' only element 0.
        Dim selectRows As DataRow() = Me.KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Select(String.Format("KamokuCode={0}", kamokuCode))

        Return DirectCast(selectRows, ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())

    End Function

    ''' <summary>
    ''' 行の印影科目を並び変える必要があります
    ''' </summary>
    Private Sub SortKamokuCode(ByVal row As Integer)

        ' Mode decides which fields are used: optUnuseKamoku0Kbn uses
        ' DisplayGyoRenbanOff/ColumnOff and optUnuseKamoku1Kbn uses DisplayGyoRenbanOn/ColumnOn,
        ' so one of them must be True.
        Dim sb As StringBuilder
        Dim selectChohyoKamokuCode() As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow

        Dim i As Integer
        Dim j As Integer
        Dim sheetRowCount As Integer
        Dim kijunOn As String
        Dim columnName As String
        Dim zaiChohyoInyoKamokuRow As DataRow
        Dim addKamokuList As DataRow


        If Me.optUnuseKamoku0Kbn = True Then

            kijunOn = " AND DisplayGyoRenbanOff ="
            columnName = "ColumnOff"

        ElseIf Me.optUnuseKamoku1Kbn = True Then

            kijunOn = " AND DisplayGyoRenbanOn ="
            columnName = "ColumnOn"

        End If

        sb = New StringBuilder

        sb.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
        sb.AppendFormat(" AND HyoKbn = {0}", Me.hyoKbn)
        ' kijunOn ends with "=", and the row number appended next completes it, e.g. " AND
        ' DisplayGyoRenbanOn =2".
        sb.Append(kijunOn)

        sb.Append(row)

        ' Keeps state 0 and 1 rows and drops state 2 (set by DeleteNaibuData) and state 3 (set by
        ' AddNaibuRecord).
        sb.AppendFormat(" AND KousinKbn IN ({0}, {1})", "0", 1)

        ' In Off mode only rows with ShiyoKbn 1 are shown; On mode shows both values.
        If Me.optUnuseKamoku0Kbn = True Then

            sb.AppendFormat(" AND ShiyoKbn = {0}", "1")

        End If

        ' ShiyoKbn DESC puts 1 before 0, then codes follow in text order: rows (0,"5"), (1,"30"),
        ' (1,"100") come out as 100, 30, 5.
        selectChohyoKamokuCode = Me.GetChohyoInyoKamoku(sb.ToString, "ShiyoKbn DESC, KamokuCodeChar ASC")

        ' Clears the kamoku columns and then columns 0 to 2 (opening bracket, name, closing
        ' bracket as set by KakkoSettei) before refilling.
        For sheetRowCount = 4 To Me.CellEnd

            Me.SelectSheet()(sheetRowCount, row).Value = Nothing

        Next


        Me.SelectSheet()(0, row).Value = Nothing
        Me.SelectSheet()(1, row).Value = Nothing
        Me.SelectSheet()(2, row).Value = Nothing

        sheetRowCount = 4

        ' Drops this table kind's and row's kamokuList entries, so the list is rebuilt to match
        ' exactly what the loop writes to the sheet.
        For Each zaiChohyoInyoKamokuRow In Me.kamokuList.Select(String.Format("HyoKbn={0} AND Row={1}", Me.hyoKbn, row))

            zaiChohyoInyoKamokuRow.Delete()

        Next

        For i = 0 To selectChohyoKamokuCode.Length - 1

            Me.SelectSheet()(sheetRowCount, row).Value = selectChohyoKamokuCode(i)("KamokuCode")

            addKamokuList = Me.kamokuList.NewRow

            addKamokuList.Item("HyoKbn") = Me.hyoKbn
            addKamokuList.Item("Row") = row
            addKamokuList.Item("KamokuCode") = selectChohyoKamokuCode(i)("KamokuCode")
            Me.kamokuList.Rows.Add(addKamokuList)

            ' Only the first kamoku (column 4) sets the name in column 1, and its order row
            ' (Renban equal to its GyoRenban) decides the brackets.
            If sheetRowCount.Equals(4) Then

                Me.SelectSheet()(1, row).Value = selectChohyoKamokuCode(i)("ChohyoKamokuName")


                sb.Remove(0, sb.Length)

                'select文
                sb.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
                sb.AppendFormat(" AND HyoKbn = {0}", Me.hyoKbn)
                sb.AppendFormat(" AND Renban = {0}", selectChohyoKamokuCode(i).GyoRenban)

                Dim chohyoOrderRows() As ZaiChohyoOrderGenponData.M_ZaiChohyoOrderGenponRow

                chohyoOrderRows = DirectCast(Me.ChohyoOrderGenponData.M_ZaiChohyoOrderGenpon.Select(sb.ToString), ZaiChohyoOrderGenponData.M_ZaiChohyoOrderGenponRow())

                ' If no order row matches or NameKakkoKbn is "0", columns 0 and 2 stay blank from
                ' the clear above.
                If chohyoOrderRows.Length > 0 AndAlso chohyoOrderRows(0).NameKakkoKbn <> "0" Then

                    Me.KakkoSettei(NullReplace.NInt(chohyoOrderRows(0).NameKakkoKbn), row)

                End If

            End If

            ' Records the column just used in ColumnOn or ColumnOff, depending on the mode.
            selectChohyoKamokuCode(i)(columnName) = sheetRowCount

            sheetRowCount += 1

            ' Once the columns run out, the rest of the selected rows are deleted from the table;
            ' with CellEnd 23, columns 4..23 hold 20 codes and a 21st is deleted.
            If sheetRowCount > Me.CellEnd Then

                For j = i + 1 To selectChohyoKamokuCode.Length - 1

                    selectChohyoKamokuCode(j).Delete()

                Next

                Exit For

            End If

        Next


    End Sub

    ''' <summary>
    ''' Returns the same filter fragment SortKamokuCode builds; the caller appends the row number,
    ''' and the result is Nothing when neither option is set.
    ''' </summary>
    Private Function GetGyoRenban() As String

        If Me.optUnuseKamoku0Kbn = True Then

            Return " AND DisplayGyoRenbanOff ="

        End If

        If Me.optUnuseKamoku1Kbn = True Then

            Return " AND DisplayGyoRenbanOn ="

        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' The Off fragment has two leading spaces, which make no difference inside a filter
    ''' expression.
    ''' </summary>
    Private Function GetColumnRenban() As String

        If Me.optUnuseKamoku0Kbn = True Then

            Return "  AND ColumnOff ="

        End If

        If Me.optUnuseKamoku1Kbn = True Then

            Return " AND ColumnOn ="

        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Rebuilds the selected sheet with gyoRenban rows, copying row 0 as a template into rows
    ''' 1..gyoRenban-1; with gyoRenban 5, rows 1 to 4 are copied.
    ''' </summary>
    Private Sub InitializationSheet(ByVal gyoRenban As Integer)

        Dim sheet0flug As Boolean = False

        ' MaxRows must be read before the next line forces it to 1, because a sheet with zero rows
        ' has never been laid out.
        If Me.SelectSheet.MaxRows.Equals(0) Then

            sheet0flug = True

        End If

        ' Truncating to one row discards everything except the template row 0.
        Me.SelectSheet().MaxRows = 1

        Dim shtPopupResources As Resources.ResourceManager

        If sheet0flug = False Then

            ' On an existing sheet, clears row 0's name and kamoku cells and re-enables them,
            ' undoing SheetReading, so the copies start blank.
            Me.SelectSheet()(1, 0).Value = Nothing

            For rowCount As Integer = 4 To Me.CellEnd
                With Me.SelectSheet()

                    .Item(rowCount, 0).Value = Nothing
                    .Item(rowCount, 0).Enabled = True
                    .Item(rowCount, 0).BackColor = Color.Empty

                End With

            Next

        ElseIf sheet0flug = True Then

            '※Redraw=Falseでつぶれうまく反映されない問題があった為 デザイナーコード直貼り

            shtPopupResources = New Resources.ResourceManager(GetType(frmZaiSpChohyobetsuSettei))

            Me.SelectSheet().CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Classic
            ' The same resource key and Name are applied whichever sheet SelectSheet returns, and
            ' the layout comes from frmZaiSpChohyobetsuSettei's resources.
            Me.SelectSheet().Data = CType(shtPopupResources.GetObject("shtChohyoInyoKamoku0.Data"), GrapeCity.Win.ElTabelle.SheetData)
            Me.SelectSheet().DisabledBackColor = Color.Empty
            Me.SelectSheet().FreezeColumns = 4
            Me.SelectSheet().HoldBackColor = Color.Empty
            Me.SelectSheet().HoldForeColor = Color.Empty
            Me.SelectSheet().Location = New System.Drawing.Point(2, 2)
            Me.SelectSheet().MaxColumns = 24
            Me.SelectSheet().MaxRows = 1
            Me.SelectSheet().Name = "shtChohyoInyoKamoku0"
            Me.SelectSheet().SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.AllColumns
            Me.SelectSheet().SelectionType = GrapeCity.Win.ElTabelle.SelectionType.MultiRange
            Me.SelectSheet().Size = New System.Drawing.Size(756, 381)

            Me.SelectSheet().TabIndex = 2
            Me.SelectSheet().Text = "Sheet1"

        End If

        Me.SelectSheet().MaxRows = gyoRenban

        ' For gyoRenban 1 or less no copy runs; each copied row also takes row 0's height.
        For i As Integer = 1 To gyoRenban - 1

            Me.SelectSheet().Copy(New GrapeCity.Win.ElTabelle.Range(0, 0,
                                                              Me.SelectSheet().MaxColumns - 1, 1),
                            New GrapeCity.Win.ElTabelle.Position(0, i),
                            GrapeCity.Win.ElTabelle.DataTransferMode.Formulas)

            Me.SelectSheet().Rows(i).Height = Me.SelectSheet().Rows(0).Height

        Next

        Me.SelectSheet().RowHeaders.GetColumn(0).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center
        Me.SelectSheet().RowHeaders.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.SelectSheet().Controller.IsMoveOnTab = False
        Me.SelectSheet().Controller.IsFocusMoveOnEnter = False

    End Sub

    ''' <summary>
    ''' Locks every kamoku column of the row and tints the whole row.
    ''' </summary>
    Private Sub SheetReading(ByVal rowCnt As Integer)

        For cellcount As Integer = 4 To Me.CellEnd
            Me.SelectSheet()(cellcount, rowCnt).Enabled = False
        Next
        Me.SelectSheet().Rows(rowCnt).BackColor = Color.FromArgb(220, 210, 255)

    End Sub

    ''' <summary>
    ''' NameKakkoKbn 0 blanks columns 0 and 2 and 1 to 3 pick a bracket pair; any other value leaves
    ''' both cells as they were.
    ''' </summary>
    Private Sub KakkoSettei(ByVal NameKakkoKbn As Integer, ByVal row As Integer)

        Select Case NameKakkoKbn

            Case 0
                Me.SelectSheet()(0, row).Value = ""
                Me.SelectSheet()(2, row).Value = ""

            Case 1
                Me.SelectSheet()(0, row).Value = "【"
                Me.SelectSheet()(2, row).Value = "】"

            Case 2
                Me.SelectSheet()(0, row).Value = "〔"
                Me.SelectSheet()(2, row).Value = "〕"

            Case 3
                Me.SelectSheet()(0, row).Value = "（"
                Me.SelectSheet()(2, row).Value = "）"

        End Select

    End Sub

    ''' <summary>
    ''' Runs a filter and sort on the inyo kamoku table; Select builds its array with the table's
    ''' row type, which is why the cast to the typed array succeeds.
    ''' </summary>
    Private Function GetChohyoInyoKamoku(ByVal kensakuSQL As String, ByVal sortSQL As String) As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow()

        Return DirectCast(Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.Select(kensakuSQL, sortSQL), ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow())

    End Function

    ''' <summary>
    ''' Copies only the key columns; KamokuCode, the display and column positions, ShiyoKbn and
    ''' KousinKbn are not copied.
    ''' </summary>
    Private Sub SetZaiChohyoInyoKamokuGenponData(ByVal inRow As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow,
                                         ByVal addDataRow As DataRow)

        addDataRow.Item("JimushoID") = inRow.JimushoID
        addDataRow.Item("KamokuTaikeiNaibuID") = inRow.KamokuTaikeiNaibuID
        addDataRow.Item("ChohyoNumber") = inRow.ChohyoNumber
        addDataRow.Item("HyoKbn") = inRow.HyoKbn
        addDataRow.Item("GyoRenban") = inRow.GyoRenban
        addDataRow.Item("InyoKamokuKbn") = inRow.InyoKamokuKbn
        addDataRow.Item("InyoKamokuNaibuID") = inRow.InyoKamokuNaibuID

    End Sub

    ''' <summary>
    ''' Registers kamokuCode on display row rowPoint in the current mode; gyoRenban must be a
    ''' fragment such as the one GetGyoRenban returns, and the row needs at least one existing inyo
    ''' kamoku row and a matching order row, because element 0 of both results is read.
    ''' </summary>
    Private Sub SetNaibuZaiChohyoInyoKamokuGenponData(ByVal zaiKanjoKamokuRow As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow,
                                           ByVal kamokuCode As Integer, ByVal gyoRenban As String)

        Dim addDataRow As DataRow
        Dim sb As New StringBuilder
        Dim selectRows As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow()
        Dim flug As Boolean
        Dim i As Integer
        Dim selectRowsOrder As ZaiChohyoOrderGenponData.M_ZaiChohyoOrderGenponRow()

        'select文
        sb.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
        sb.AppendFormat(" AND HyoKbn = {0}", Me.hyoKbn)
        sb.Append(gyoRenban)
        sb.Append(Me.rowPoint)

        selectRows = Me.GetChohyoInyoKamoku(sb.ToString, "KamokuCode ASC")

        flug = False

        For i = 0 To selectRows.Length - 1

            ' An existing row with the same code is revived as state 0 with the kanjo kamoku's
            ' ShiyoKbn, and the method then returns without adding a row.
            If kamokuCode = NullReplace.NInt(selectRows(i).Item("KamokuCode")) Then
                selectRows(i).Item("KousinKbn") = "0"
                selectRows(i).Item("ShiyoKbn") = zaiKanjoKamokuRow.ShiyoKbn
                flug = True

            ElseIf NullReplace.NInt(selectRows(i).Item("KousinKbn")).Equals(2) Then
                selectRows(i).Item("ShiyoKbn") = "0"
            End If

        Next

        If flug = True Then

            Exit Sub

        End If

        sb.Remove(0, sb.Length)

        'select文
        sb.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
        sb.AppendFormat(" AND HyoKbn = {0}", Me.hyoKbn)

        sb.AppendFormat(" AND Renban = {0}", selectRows(0).GyoRenban)

        selectRowsOrder = DirectCast(Me.ChohyoOrderGenponData.M_ZaiChohyoOrderGenpon.Select(sb.ToString), ZaiChohyoOrderGenponData.M_ZaiChohyoOrderGenponRow())

        ' The new row copies keys and both display numbers from the first existing row and enters
        ' state 1, so SortKamokuCode shows it.
        addDataRow = Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.NewM_ZaiChohyoInyoKamokuGenponRow

        addDataRow.Item("JimushoID") = selectRows(0).JimushoID
        addDataRow.Item("KamokuTaikeiNaibuID") = selectRows(0).KamokuTaikeiNaibuID
        addDataRow.Item("ChohyoNumber") = selectRows(0).ChohyoNumber
        addDataRow.Item("HyoKbn") = selectRows(0).HyoKbn
        addDataRow.Item("GyoRenban") = selectRows(0).GyoRenban
        addDataRow.Item("InyoKamokuKbn") = "0"
        addDataRow.Item("InyoKamokuNaibuID") = zaiKanjoKamokuRow.KamokuNaibuID
        addDataRow.Item("KamokuCode") = kamokuCode
        addDataRow.Item("KamokuCodeChar") = kamokuCode.ToString
        addDataRow.Item("DisplayGyoRenbanOn") = selectRows(0).Item("DisplayGyoRenbanOn")
        addDataRow.Item("DisplayGyoRenbanOff") = selectRows(0).Item("DisplayGyoRenbanOff")

        ' Only the current mode's column field is set; the column for the other mode stays DBNull.
        If Me.optUnuseKamoku0Kbn = True Then

            addDataRow.Item("ColumnOff") = Me.columnPoint

        Else

            addDataRow.Item("ColumnOn") = Me.columnPoint

        End If

        ' NameKbn "0" uses the kanjo kamoku's own name; otherwise ChohyoNumber 7, 8 or 9 uses
        ' ShiteiNameP, 11 uses ShiteiHyojiNameH, and any other value uses ShiteiHyojiNameP.
        If "0".Equals(selectRowsOrder(0).NameKbn) Then

            addDataRow.Item("ChohyoKamokuName") = zaiKanjoKamokuRow.KamokuName

        Else

            Select Case Me.ChohyoNumber

                Case 7, 8, 9

                    addDataRow.Item("ChohyoKamokuName") = selectRowsOrder(0).ShiteiNameP

                Case 11

                    addDataRow.Item("ChohyoKamokuName") = selectRowsOrder(0).ShiteiHyojiNameH

                Case Else

                    addDataRow.Item("ChohyoKamokuName") = selectRowsOrder(0).ShiteiHyojiNameP

            End Select

        End If

        addDataRow.Item("ShiyoKbn") = zaiKanjoKamokuRow.ShiyoKbn
        addDataRow.Item("KousinKbn") = 1

        Me.ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.AddM_ZaiChohyoInyoKamokuGenponRow(DirectCast(addDataRow, ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow))

    End Sub

    ''' <summary>
    ''' Marks a row as state 2 and sets ShiyoKbn from the sheet: "1" if no other kamoku column in
    ''' that sheet row holds a value, else "0"; with codes in columns 4 and 5, deleting column 5
    ''' gives "0".
    ''' </summary>
    Private Sub DeleteNaibuData(ByVal row As Integer, ByVal column As Integer,
                                ByVal zaiChohyoInyoKamokuRow As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow)

        Dim flug As Boolean = False

        For i As Integer = 4 To Me.CellEnd

            If Not column = i Then

                If Not Me.SelectSheet()(i, row).Value Is Nothing Then

                    flug = True

                End If

            End If

        Next

        zaiChohyoInyoKamokuRow.Item("KousinKbn") = 2

        If flug = False Then

            zaiChohyoInyoKamokuRow.Item("ShiyoKbn") = "1"

        Else

            zaiChohyoInyoKamokuRow.Item("ShiyoKbn") = "0"

        End If


    End Sub

    ''' <summary>
    ''' Among the display row's rows not in state 3, if every one is in state 2, the first by
    ''' GyoRenban gets ShiyoKbn "1"; an empty result or any row in state 0 or 1 changes nothing.
    ''' </summary>
    Private Sub DeleteShiyoKbnChange(ByVal gyoRenban As String, ByVal row As Integer)

        Dim sb As New StringBuilder
        Dim i As Integer
        Dim count As Integer = 0
        Dim rows As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow()

        sb.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
        sb.AppendFormat(" AND HyoKbn = {0}", Me.hyoKbn)
        sb.Append(gyoRenban)
        sb.Append(row)
        sb.AppendFormat(" AND KousinKbn <> {0}", 3)

        rows = Me.GetChohyoInyoKamoku(sb.ToString, "GyoRenban ASC")

        If 0 < rows.Length Then
            For i = 0 To rows.Length - 1
                If NullReplace.NInt(rows(i).Item("KousinKbn")) = 2 Then
                    count += 1
                End If
            Next

            If count = rows.Length Then
                rows(0).Item("ShiyoKbn") = "1"
            End If
        End If

    End Sub

End Class
