' Gives each nullable balance, amount and budget column of the typed row a pair of methods: an
' Is...Null check that asks DataRow.IsNull about that column, and a Set...Null writer that stores
' DBNull through the row indexer. Both halves of a pair fetch the column object from the row's
' tableC_ZaiProjectYosoZandaka field and pass its ColumnName, so the check and the writer address
' the same column. Testing with Is...Null before reading a value matters because DBNull cannot be
' converted to a number. Set...Null blanks a value instead of writing 0. With Option Strict Off,
' late-bound calls and implicit narrowing conversions compile in this file.
Option Strict Off
Option Explicit On

Partial Public Class CZaiProjectYosoZandakaData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiProjectYosoZandakaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The null is written through the row indexer, so the usual DataRow rules apply.
        ''' ColumnChanging and ColumnChanged fire, and an Unchanged row becomes Modified. The write
        ''' throws NoNullAllowedException if the column disallows nulls and ReadOnlyException if it
        ''' is read-only. RejectChanges on the row brings back the value held before the last
        ''' AcceptChanges.
        ''' </summary>
        Public Sub SetRomuhiZandakaNull()
            ' The column is found by name on every call, using the name the column object holds at
            ' that moment. If that name is not in this row's table, the indexer throws
            ' ArgumentException. Convert.DBNull is the same object as DBNull.Value, so this stores
            ' a database null, not Nothing.
            Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsNull is True only for DBNull, never for a stored zero. With 0 in the column this
        ''' returns False. After SetRomuhiHaifuZengetsuZandakaNull it returns True. This lets
        ''' callers tell an empty balance apart from a balance of zero.
        ''' </summary>
        Public Function IsRomuhiHaifuZengetsuZandakaNull() As Boolean
            ' IsNull reads the row's default version. During BeginEdit that is the proposed value,
            ' not the stored one. On a row marked Deleted it throws
            ' DeletedRowInaccessibleException instead of returning False, so callers walking a
            ' table that has deletions must skip those rows first.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZengetsuZandakaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Each Set...Null clears only the column it names. Any related balance, amount or budget
        ''' column in the same row keeps its value until it is cleared or set on its own.
        ''' </summary>
        Public Sub SetRomuhiHaifuZengetsuZandakaNull()
            ' On a row whose RowState is Deleted this write throws
            ' DeletedRowInaccessibleException, just as reading does. On a Detached row the value
            ' changes, but the state stays Detached until the row is added to a table.
            Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A row fresh from NewRow holds each column's DefaultValue, which is DBNull unless the
        ''' column sets one, so this returns True on such a row until a value is assigned.
        ''' </summary>
        Public Function IsRomuhiHaifuHasseiGakuNull() As Boolean
            ' Only the current or proposed value is checked. To learn whether the value was null
            ' before the last edit, call IsNull with the DataColumn and DataRowVersion.Original
            ' instead, which needs the row to have an Original version.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuHasseiGakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Inside BeginEdit the DBNull goes only into the proposed version. EndEdit makes it
        ''' current, and CancelEdit throws it away, leaving the stored value as it was.
        ''' </summary>
        Public Sub SetRomuhiHaifuHasseiGakuNull()
            ' A ColumnChanging handler may replace e.ProposedValue, so after this write the column
            ' can hold a non-null value, and the matching Is...Null check then returns False.
            Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before converting the value. Under Option Strict Off, assigning the cell
        ''' straight to a Decimal variable compiles, but when the cell holds DBNull it throws
        ''' InvalidCastException at run time.
        ''' </summary>
        Public Function IsRomuhiHaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZandakaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Outside an edit, the write also raises the table's RowChanging and RowChanged events
        ''' with DataRowAction.Change after the column events.
        ''' </summary>
        Public Sub SetRomuhiHaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' An expression column in the table that refers to this column is re-evaluated after a
        ''' change, so a derived total can turn DBNull as soon as one of its inputs is cleared.
        ''' </summary>
        Public Function IsRomuhiJikkoYosangakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.RomuhiJikkoYosangakuColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Example: a row loaded with 2000 and then accepted is Unchanged. After this call its
        ''' Current value is DBNull, its Original value is still 2000, and
        ''' GetChanges(DataRowState.Modified) includes the row.
        ''' </summary>
        Public Sub SetRomuhiJikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiJikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Gaichuhi columns follow the same Is/Set pair pattern with the same seven suffixes as
        ''' the Romuhi columns above. Each pair reads or writes only its own column.
        ''' </summary>
        Public Function IsGaichuhiZengetsuZandakaNull() As Boolean
            ' The check only reads. It raises no events and leaves RowState as it was.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetGaichuhiZengetsuZandakaNull()
            ' When the table is later saved through a DataAdapter, the DBNull written here is sent
            ' as a database NULL parameter, not as zero.
            Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGaichuhiHasseiGakuNull() As Boolean
            ' The String overload of IsNull finds the column by looking up its name in the table's
            ' Columns collection on each call. In a loop over many rows, that lookup is repeated
            ' for every row.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetGaichuhiHasseiGakuNull()
            ' Once AcceptChanges runs after this write, DBNull becomes the Original value as well,
            ' and RejectChanges can no longer bring back the earlier amount.
            Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGaichuhiZandakaNull() As Boolean
            ' A DataView whose RowFilter tests this column with IS NULL picks up or drops the row
            ' as soon as the value changes. No manual refresh is needed.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZandakaColumn.ColumnName)
        End Function

        Public Sub SetGaichuhiZandakaNull()
            ' In an ascending DataView sort on this column, rows holding DBNull come before rows
            ' with any value, including negative amounts.
            Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGaichuhiHaifuZengetsuZandakaNull() As Boolean
            ' Aggregates in DataTable.Compute and in column expressions skip DBNull. Example:
            ' values 100, DBNull and 200 give Avg 150, while 100, 0 and 200 give Avg 100.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetGaichuhiHaifuZengetsuZandakaNull()
            ' Writes to a DataRow are not synchronized. If other threads read or write this table,
            ' the caller must lock around this call.
            Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGaichuhiHaifuHasseiGakuNull() As Boolean
            ' Nothing is cached. Each call reflects the value at that moment, including changes
            ' made by event handlers.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetGaichuhiHaifuHasseiGakuNull()
            ' DBNull passes the DataType check of any column, so the type of this column never
            ' makes the write fail.
            Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGaichuhiHaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZandakaColumn.ColumnName)
        End Function

        Public Sub SetGaichuhiHaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiHaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGaichuhiJikkoYosangakuNull() As Boolean
            ' A True here says only that this one cell is DBNull. It does not mean that the rest
            ' of the budget record is empty.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.GaichuhiJikkoYosangakuColumn.ColumnName)
        End Function

        Public Sub SetGaichuhiJikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.GaichuhiJikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Keihi columns repeat the pattern once more. Keihi here and Keihi1 to Keihi7 below
        ''' are separate columns, so clearing one never affects a numbered one.
        ''' </summary>
        Public Function IsKeihiZengetsuZandakaNull() As Boolean
            ' VB's IsDBNull applied to the cell read by name would give the same answer, since
            ' both look at the default version for DBNull. This method spares the caller the
            ' column name.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.KeihiZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihiZengetsuZandakaNull()
            ' After this write, the owning DataSet's HasChanges returns True until AcceptChanges
            ' or RejectChanges runs.
            Me(Me.tableC_ZaiProjectYosoZandaka.KeihiZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihiHasseiGakuNull() As Boolean
            ' DataTable.Select with a filter of this column name followed by IS NULL finds the
            ' same rows for which this check returns True.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.KeihiHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihiHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihiZandakaNull() As Boolean
            ' A control bound to this column receives DBNull, which it formats with its null text
            ' rather than as 0.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.KeihiZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihiZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.KeihiZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihiHaifuZengetsuZandakaNull() As Boolean
            ' When the DataSet is written with WriteXml, a column holding DBNull is left out of
            ' the row's element. Reading that XML back with ReadXml yields DBNull again.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihiHaifuZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihiHaifuHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihiHaifuHasseiGakuNull()
            ' For many rows, calling BeginLoadData before the loop and EndLoadData after it turns
            ' off notifications, index maintenance and constraints for the duration of the writes.
            Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihiHaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihiHaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.KeihiHaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihiJikkoYosangakuNull() As Boolean
            ' If this column is the child column of a relation, DBNull means the row has no
            ' parent. A ForeignKeyConstraint does not require a matching parent for a null value.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.KeihiJikkoYosangakuColumn.ColumnName)
        End Function

        Public Sub SetKeihiJikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.KeihiJikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Keihi1 through Keihi7 each repeat the suffixes ZengetsuZandaka, HasseiGaku, Zandaka,
        ''' HaifuZengetsuZandaka, HaifuHasseiGaku, HaifuZandaka and JikkoYosangaku. A caller looping
        ''' over the numbers must still call each named method, because the number is part of the
        ''' method name and not a parameter.
        ''' </summary>
        Public Function IsKeihi1ZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi1ZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi1HasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi1HasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi1HasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi1ZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi1ZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1ZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi1HaifuZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi1HaifuZengetsuZandakaNull()
            ' ImportRow copies both the DBNull and the RowState into the target table, so a
            ' cleared value in a Modified row is still Modified there.
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi1HaifuHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi1HaifuHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi1HaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi1HaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1HaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi1JikkoYosangakuNull() As Boolean
            ' ItemArray shows DBNull at this column's position after the write, so code that reads
            ' the whole row by index sees the same null this check reports.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi1JikkoYosangakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi1JikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi1JikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi2ZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi2ZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi2HasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi2HasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi2HasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi2ZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi2ZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2ZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi2HaifuZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi2HaifuZengetsuZandakaNull()
            ' On an Added row the state stays Added. RejectChanges on such a row removes the whole
            ' row rather than restoring one value.
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi2HaifuHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi2HaifuHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi2HaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi2HaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2HaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi2JikkoYosangakuNull() As Boolean
            ' The check returns a Boolean and never converts the stored value, so it cannot fail
            ' on a type mismatch the way a numeric read can.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi2JikkoYosangakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi2JikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi2JikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi3ZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi3ZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi3HasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi3HasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi3HasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi3ZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi3ZandakaNull()
            ' If a ColumnChanging handler throws, the exception reaches the caller of this method
            ' and the column keeps its previous value.
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3ZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi3HaifuZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi3HaifuZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi3HaifuHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi3HaifuHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi3HaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi3HaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3HaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi3JikkoYosangakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi3JikkoYosangakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi3JikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi3JikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi4ZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi4ZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi4HasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi4HasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi4HasseiGakuNull()
            ' Calling this again on a column that already holds DBNull leaves it DBNull. Handlers
            ' may still see another change event.
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi4ZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi4ZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4ZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi4HaifuZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi4HaifuZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi4HaifuHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi4HaifuHasseiGakuNull()
            ' Sum over this column treats a cleared row as contributing nothing. Example: 300,
            ' DBNull and 500 sum to 800, the same total as with 0, so Sum alone cannot tell the
            ' two apart.
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi4HaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi4HaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4HaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi4JikkoYosangakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi4JikkoYosangakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi4JikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi4JikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi5ZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi5ZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi5HasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi5HasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi5HasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi5ZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi5ZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5ZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi5HaifuZengetsuZandakaNull() As Boolean
            ' To clear several columns with one pair of row events, wrap the Set calls in
            ' BeginEdit and EndEdit. Otherwise each call raises its own RowChanging and
            ' RowChanged.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi5HaifuZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi5HaifuHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi5HaifuHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi5HaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi5HaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5HaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi5JikkoYosangakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi5JikkoYosangakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi5JikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi5JikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi6ZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi6ZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi6HasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi6HasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi6HasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi6ZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi6ZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6ZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi6HaifuZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi6HaifuZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi6HaifuHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi6HaifuHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi6HaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi6HaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi6JikkoYosangakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi6JikkoYosangakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi6JikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6JikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi7ZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi7ZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi7HasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi7HasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi7HasseiGakuNull()
            ' The write also updates any DataView index over this column, so a view sorted on it
            ' may reorder right after the call.
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi7ZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi7ZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi7HaifuZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKeihi7HaifuZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeihi7HaifuHasseiGakuNull() As Boolean
            ' The answer holds only until the next write to the row. If a handler or other code
            ' writes in between, check again before reading the value.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKeihi7HaifuHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like the other Is...Null checks, this returns True only while Keihi7HaifuZandaka holds
        ''' DBNull. A value of 0 makes it return False.
        ''' </summary>
        Public Function IsKeihi7HaifuZandakaNull() As Boolean
            ' In a query over the table's rows, Where Not r.IsKeihi7HaifuZandakaNull() keeps only
            ' the rows where this value is present.
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZandakaColumn.ColumnName)
        End Function

    End Class

End Class
