' Gives a typed dataset row a null check and a null clear for each of its amount columns, so
' callers can tell an empty amount from a stored one and can empty it on purpose. Every check
' hands the column's name to DataRow.IsNull, and every clear writes Convert.DBNull through the
' row's string indexer. Both therefore rely on the framework's own row storage, versioning and
' events, not on any state kept here. The names come from DataColumn objects exposed by the row's
' table field, which has to be set before any of these methods runs. The methods never call one
' another, and a check only reports what the last write left in its column, whether that write
' came from a clear or from other code.
Partial Public Class CZaiBumonGokeiZandakaShukeiData
    Inherits DataSet
    
    Partial Public Class C_ZaiBumonGokeiZandakaShukeiRow
        Inherits DataRow
        
        ''' <summary>
        ''' Writes DBNull through the row's string indexer, so the table's column-changing and
        ''' column-changed events fire as they do for any other write. If the column disallows
        ''' DBNull, a NoNullAllowedException is thrown, or raised at EndEdit when the row is inside
        ''' an edit. On an attached row in the Unchanged state, the write moves RowState to
        ''' Modified, so a later update pass sends the cleared value.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku1KessanNashiNull()
            ' The name is read from the column object at call time, so renaming the column in the
            ' table definition keeps this working. A name missing from the table throws an
            ' ArgumentException.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull, so a stored zero gives False and zero stays distinct from
        ''' empty. During an edit the proposed value is checked, not the original. On a deleted row
        ''' the default version cannot be reached, so the call throws instead of answering.
        ''' </summary>
        Public Function IsKashikataHasseiGaku1KessanNashiNull() As Boolean
            ' Reading raises no events and leaves RowState as it is, so this check can be used
            ' inside ColumnChanging or RowChanging handlers without starting another write.
            ' Testing the indexer's result with Is Nothing would answer False for an empty column,
            ' because DBNull.Value is a real object.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' After this succeeds, the matching Is...Null function for the same column returns True
        ''' until a value is written again. If a column-changing handler rejects the write, the old
        ''' value stays and the check still returns False.
        ''' </summary>
        Public Sub SetKashikataHasseiGaku1KessanNashiNull()
            ' The table field is dereferenced first, so a row whose table field is Nothing fails
            ' with NullReferenceException before any name lookup. If the column is read-only,
            ' which includes expression columns, the indexer throws ReadOnlyException and nothing
            ' is stored.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Works the same way as the checks above. Each number suffix names its own column, and no
        ''' check looks at any other column, so one True says nothing about the rest of the row.
        ''' </summary>
        Public Function IsHasseiGaku1KessanNashiNull() As Boolean
            ' On a new row each column starts at its DataColumn.DefaultValue, which is DBNull
            ' unless the table gave it a default, so this check answers True on a fresh row. A
            ' database NULL loaded by a DataAdapter fill also arrives as DBNull and reads True.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Nothing checks the current value first, so clearing a column that already holds DBNull
        ''' is not skipped. The write still goes through the indexer and raises the column-changing
        ''' and column-changed events. Callers who want to avoid that can test the matching
        ''' Is...Null function before calling.
        ''' </summary>
        Public Sub SetHasseiGaku1KessanNashiNull()
            ' Convert.DBNull is the same object as DBNull.Value, so code that compares the stored
            ' value with DBNull.Value or uses IsDBNull also sees this write as empty.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Zandaka columns are checked on their own like the others. An empty Zandaka1 does not
        ''' mean the other amounts with suffix 1 are empty.
        ''' </summary>
        Public Function IsZandaka1KessanNashiNull() As Boolean
            ' Example: a row holding 500 in this column is cleared after BeginEdit, and this check
            ' answers True. After CancelEdit it answers False again, because the proposed DBNull
            ' is dropped and 500 is back as the current value.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka1KessanNashiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Outside an explicit edit the indexer commits each write at once, so RowChanged fires
        ''' once per call. Clearing all six columns of one suffix that way raises six row-change
        ''' notifications. Placing the calls between BeginEdit and EndEdit raises one notification
        ''' and validates the row once, at the end.
        ''' </summary>
        Public Sub SetZandaka1KessanNashiNull()
            ' A row that has been marked with Delete cannot be written, so this line throws
            ' DeletedRowInaccessibleException for it. A Detached row, made with NewRow and not yet
            ' added to the table, accepts the write and stays Detached.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Haifu pair, HaifuHasseiGaku and HaifuRuikeiGaku, has separate columns for each
        ''' number. Clearing one leaves the other untouched.
        ''' </summary>
        Public Function IsHaifuHasseiGaku1KessanNashiNull() As Boolean
            ' The answer is a snapshot of this one row. DataTable and DataRow are not safe for
            ' concurrent writes, so when other threads can write the row, the check and whatever
            ' acts on its answer need to run under the same lock.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku1KessanNashiNull()
            ' A column-changing handler may replace the proposed DBNull with another value through
            ' the event arguments, and the row stores whatever the handler leaves. After this call
            ' the matching check can therefore answer False even though no exception was raised.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku1KessanNashiNull() As Boolean
            ' Deleted rows have no default version to read, so loops over a table's Rows should
            ' test RowState for Deleted before calling this. DataTable.Select without a state
            ' filter already leaves deleted rows out.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku1KessanNashiNull()
            ' While the row stays Modified, HasChanges on the dataset answers True and GetChanges
            ' includes the row, with DBNull as its current value and the old amount as its
            ' original value.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' From here the same six columns repeat for suffix 2, then 3 onward. Clearing a whole
        ''' group takes all six Set methods with that number. A method with a neighbouring number
        ''' compiles and runs without error but changes a different column.
        ''' </summary>
        Public Function IsKarikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' On a row in the Added state the write keeps it Added, since there is no original version
        ''' yet. RejectChanges on such a row removes it from the table instead of restoring an
        ''' amount.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku2KessanNashiNull() As Boolean
            ' Example: with KashikataHasseiGaku1 holding 1200 and this suffix-2 column cleared,
            ' this check answers True and the suffix-1 check answers False; reading either one
            ' leaves the other column as it was.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku2KessanNashiNull()
            ' Expression columns in the same table that reference this column are recomputed after
            ' the write, so a clear can change a derived total or leave it empty as a side effect.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka2KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku2KessanNashiNull() As Boolean
            ' The framework resolves the name against the table's column collection, which falls
            ' back to a case-insensitive match only when no exact match exists. Because the name
            ' here is read from the column object itself, the exact match is the one found.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku3KessanNashiNull()
            ' Open DataViews sorted or filtered on this column, such as one filtered with IS NULL,
            ' re-evaluate the row once the write is committed. Clearing the column can therefore
            ' move the row within a view, or bring it into or out of one.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka3KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku4KessanNashiNull() As Boolean
            ' When the dataset is saved with WriteXml, a DBNull column is written as no element at
            ' all, and reading that XML back leaves the column DBNull. A cleared amount therefore
            ' round-trips as empty, not as zero.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka4KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku5KessanNashiNull()
            ' For many rows at once, DataTable.Select with an IS NULL condition on the column name
            ' applies the same DBNull test to the whole table, while this method answers for one
            ' row only.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka5KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku6KessanNashiNull() As Boolean
            ' When this check answers True, converting the raw column value to a number with CDec
            ' or CLng throws InvalidCastException, because DBNull converts to no numeric type.
            ' Test here before any such conversion.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka6KessanNashiNull() As Boolean
            ' A ColumnChanging handler sees DBNull as the proposed value while the old amount is
            ' still in the row. A handler that throws on amounts it rejects must let DBNull
            ' through, or it will block every clear made here.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka7KessanNashiNull()
            ' When no outer edit is open, a failure inside the indexer, such as a throwing handler
            ' or a read-only column, leaves this column's previous value in place. A series of
            ' clears that stops partway leaves the earlier columns empty and the later ones
            ' untouched.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka8KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku8KessanNashiNull()
            ' If this column is part of a relation's child key, DBNull there is not checked
            ' against the parent table, so GetParentRow through that relation returns Nothing
            ' after the clear.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka9KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Suffix 10 follows the same pattern. The number is part of the column name, so
        ''' double-digit suffixes are separate columns, not a continuation of the single-digit ones.
        ''' </summary>
        Public Function IsKarikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka10KessanNashiNull()
            ' Example: on a row loaded as Unchanged with 300 in this column, this call makes the
            ' row Modified and the matching check answer True. RejectChanges then brings 300 back,
            ' and the check answers False again.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku11KessanNashiNull() As Boolean
            ' The check takes no version argument, so it always reads the default version and
            ' cannot show whether the column was empty before the current edit began.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Like every Set method here, this replaces whatever amount the column held. Nothing is
        ''' kept to restore it except the row's original version, which RejectChanges can bring back
        ''' until AcceptChanges runs.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku11KessanNashiNull()
            ' When a DataAdapter update processes this row, the command built for it receives
            ' DBNull for this column and sends a database NULL, not zero. The row returns to
            ' Unchanged once the update accepts its changes.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
