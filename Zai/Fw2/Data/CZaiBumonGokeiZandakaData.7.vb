' Gives the typed row class of this dataset tests and clears for its numbered amount columns. Each
' Is function reads the column's current name from the row's tableC_ZaiBumonGokeiZandaka
' reference, hands that name to DataRow.IsNull and returns its answer without changing the row.
' Each Set sub writes Convert.DBNull under the same name through the row's default Item property.
' The clear therefore passes through the column's validation, the table's events and the row's
' change tracking, just like any other assignment. The members keep no state of their own and need
' no call order beyond the row's own rules, and the Option settings at the top apply to every
' member below.
Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonGokeiZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonGokeiZandakaRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writing DBNull through the indexer fails with NoNullAllowedException when the column has
        ''' AllowDBNull set to False. It fails with ReadOnlyException when the column is read-only.
        ''' </summary>
        Public Sub SetHaifuRuikeiGaku2KessanNashiNull()
            ' Convert.DBNull is the same instance as DBNull.Value, so a later IsNull test or a
            ' comparison with DBNull.Value both see this cell as null.
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The test goes by column name, so the name is looked up in the table's Columns on every
        ''' call. A name that is no longer in that collection raises ArgumentException instead of
        ''' returning False.
        ''' </summary>
        Public Function IsKarikataHasseiGaku3KessanNashiNull() As Boolean
            ' IsNull only reads, so calling it leaves RowState, HasChanges and the row's stored
            ' versions as they were. Only the Set members change tracking.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit block the DBNull stays a proposed value until EndEdit. CancelEdit
        ''' puts back the value the column held before.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku3KessanNashiNull()
            ' Me(...) calls DataRow's default Item property with a String key. Outside an edit
            ' block the setter opens and closes its own edit, so the table's RowChanging and
            ' RowChanged events also fire, with action Change, before this sub returns.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here. While an edit is open the test reads the proposed
        ''' value, so it reports True right after the matching Set, even before EndEdit.
        ''' </summary>
        Public Function IsKashikataHasseiGaku3KessanNashiNull() As Boolean
            ' A row made by NewRow but not yet passed to Rows.Add can be tested too, and its
            ' RowState stays Detached. If the column has no DefaultValue set, its default is
            ' DBNull.Value, so a fresh row answers True here before anything is assigned.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clearing a value raises the table's ColumnChanging and ColumnChanged events. A
        ''' ColumnChanging handler that throws stops the write.
        ''' </summary>
        Public Sub SetKashikataHasseiGaku3KessanNashiNull()
            ' The effect on RowState depends on the row. A Detached row stays Detached, an Added
            ' row stays Added, and only an Unchanged row becomes Modified. RejectChanges on an
            ' Added row removes the row from the table instead of restoring an amount.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored amount of 0 is a value, not a null. With 0 in the column this returns False,
        ''' and only a cleared cell returns True, so callers that treat both as empty have to check
        ''' both.
        ''' </summary>
        Public Function IsHasseiGaku3KessanNashiNull() As Boolean
            ' The Visual Basic IsDBNull function applied to the same cell gives the same answer. A
            ' test of the cell against Nothing does not, because a cleared cell holds the DBNull
            ' object rather than a null reference.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' On an Unchanged row this moves RowState to Modified. RejectChanges restores the earlier
        ''' amount, and AcceptChanges makes the null the new original.
        ''' </summary>
        Public Sub SetHasseiGaku3KessanNashiNull()
            ' Worked example: a row filled with 1500 in this column and then accepted is
            ' Unchanged. After this call its Current value is DBNull, and reading the cell with
            ' DataRowVersion.Original still returns 1500 until the change is accepted or rejected.
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row whose RowState is Deleted has no current value to read, so this raises an
        ''' exception rather than answering. Test RowState first when walking rows that may be
        ''' deleted.
        ''' </summary>
        Public Function IsZandaka3KessanNashiNull() As Boolean
            ' The row caches no column object. Each call fetches the column from the table and
            ' takes its present ColumnName, so renaming the column through its ColumnName property
            ' keeps this member pointing at the same column.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3KessanNashiColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clearing a cell that is already null still goes through the indexer, so the change
        ''' events fire and an Unchanged row can still end up Modified.
        ''' </summary>
        Public Sub SetZandaka3KessanNashiNull()
            ' Writing to a Deleted row raises DeletedRowInaccessibleException, just as reading
            ' does. Loops that clear cells need the same RowState check before calling any Set
            ' member.
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Is and Set members for one column must name the same Column property. A pair copied
        ''' from a neighbouring block but left with the old name would test one column and clear
        ''' another.
        ''' </summary>
        Public Function IsHaifuHasseiGaku3KessanNashiNull() As Boolean
            ' CDec or CInt applied to a cleared cell throws InvalidCastException at run time. This
            ' test belongs before any conversion of the amount, since the function itself answers
            ' from the null state and never converts the value.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku3KessanNashiNull()
            ' A ColumnChanging handler may replace e.ProposedValue, and the replacement is what
            ' gets stored. After this call the cell is DBNull only if no handler swapped the
            ' value.
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku3KessanNashiNull() As Boolean
            ' True comes back for a DBNull from any source, not only from the Set member. A
            ' DataAdapter Fill of a database NULL and a direct assignment of DBNull.Value leave
            ' the cell in the same state this test reports.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku3KessanNashiNull()
            ' After the write, any column in the table whose Expression refers to this one is
            ' recalculated. Derived values on the row change along with the cleared amount.
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' From suffix 4 onward the blocks repeat the column pattern of suffix 3. Each numbered
        ''' column is tested and cleared on its own, so clearing one suffix never touches the same
        ''' amount under another suffix.
        ''' </summary>
        Public Function IsKarikataHasseiGaku4KessanNashiNull() As Boolean
            ' A DataTable.Select or DataView RowFilter of the form name IS NULL, using this
            ' column's ColumnName, matches the same rows for which this function returns True.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku4KessanNashiNull()
            ' Any DataView over the table raises ListChanged for the row after this write, so
            ' bound controls refresh. A view sorted on this column also moves the row to its new
            ' place.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku4KessanNashiNull()
            ' Clearing cells while a For Each walks the table's Rows does not change the row
            ' collection, so the loop can go on. Adding or removing rows during that walk ends it
            ' with InvalidOperationException.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku4KessanNashiNull()
            ' Worked example: with 800 stored in both the suffix-4 and suffix-5 HasseiGaku cells,
            ' this call makes IsHasseiGaku4KessanNashiNull return True.
            ' IsHasseiGaku5KessanNashiNull still returns False, and the suffix-5 cell still reads
            ' 800.
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka4KessanNashiNull()
            ' If this column is part of the table's PrimaryKey, ADO.NET sets its AllowDBNull to
            ' False and this write throws. Columns outside the key follow their own AllowDBNull
            ' setting.
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku4KessanNashiNull()
            ' When the dataset is saved with WriteXml, a DBNull cell produces no element for its
            ' column. In a DiffGram write, a Modified row also carries the earlier amount in its
            ' before section.
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku4KessanNashiNull()
            ' After this call on an Unchanged row, HasChanges returns True and GetChanges with
            ' DataRowState.Modified includes the row. The clear therefore travels in any change
            ' set built from the dataset.
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku5KessanNashiNull()
            ' DataSet and DataTable support concurrent reads but not writes. Two threads calling
            ' Set members on rows of the same table at once need a lock held by the callers.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku5KessanNashiNull() As Boolean
            ' ImportRow into another table with the same schema copies a cleared cell as DBNull
            ' and keeps the row's RowState and versions. A Modified row stays Modified in the
            ' copy.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka5KessanNashiNull() As Boolean
            ' A row already in Modified state stays Modified after another clear. It returns to
            ' Unchanged only through AcceptChanges or RejectChanges.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka5KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku6KessanNashiNull()
            ' DataTable.Copy and DataSet.Copy carry a cleared cell and the row state into the
            ' copy. Clone copies only the schema, so no cell values come across at all.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku7KessanNashiNull()
            ' A Set on a Detached row carries into Rows.Add. The row is added in Added state with
            ' this cell already DBNull.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku7KessanNashiNull()
            ' Each Set writes one cell. Called one after another outside BeginEdit, they raise
            ' RowChanging and RowChanged once per column. Wrapping several calls in BeginEdit and
            ' EndEdit raises the row events once, at EndEdit, while the column events still fire
            ' per call.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka7KessanNashiNull()
            ' An Added row has no Original version, so after clearing such a row, reading this
            ' cell with DataRowVersion.Original raises VersionNotFoundException. Check HasVersion
            ' before reading it.
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku8KessanNashiNull()
            ' A DataView with RowStateFilter set to ModifiedCurrent shows this row with DBNull in
            ' the cell. With ModifiedOriginal it shows the earlier amount, until the change is
            ' accepted or rejected.
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka8KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku9KessanNashiNull()
            ' When a DataAdapter Update runs, this Modified row goes through the adapter's
            ' UpdateCommand. A parameter whose SourceColumn is this column takes DBNull as its
            ' value.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku9KessanNashiNull()
            ' Worked example: an Unchanged row cleared here turns Modified, and clearing Zandaka9
            ' on it afterwards keeps it Modified. A single AcceptChanges then returns it to
            ' Unchanged, with both cells DBNull in the Original and Current versions.
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka9KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku10KessanNashiNull()
            ' A column with a DefaultValue still accepts this clear. DefaultValue only fills rows
            ' made by NewRow and is not written back when a cell is cleared.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka10KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku10KessanNashiNull()
            ' Calling this sub and assigning DBNull.Value directly to the same column name are
            ' interchangeable. Both go through the same Item setter and trigger the same checks
            ' and events.
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka11KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka12KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The test answers for this row alone. Other rows in the table can hold amounts in the
        ''' same column while this one is null, so a table-wide check must visit each row.
        ''' </summary>
        Public Function IsHaifuHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The suffix-13 block here covers the KarikataHasseiGaku and KashikataHasseiGaku columns,
        ''' in the same Is and Set shape as the six-column blocks for suffixes 3 through 12.
        ''' </summary>
        Public Function IsKarikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku13KessanNashiNull()
            ' No member here clears several columns at once. A caller that empties every amount of
            ' one suffix has to call each Set member for that suffix in turn.
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
