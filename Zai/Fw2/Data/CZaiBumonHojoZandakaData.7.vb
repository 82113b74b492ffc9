' Adds per-column null handling to the typed DataSet's C_ZaiBumonHojoZandakaRow rows, and defines
' the argument type used for row-change notifications. Each Is...Null function asks the base
' DataRow whether one named column holds DBNull. Each Set...Null sub writes System.Convert.DBNull
' into that column through the row's string indexer. Both reach the column name through the row's
' tableC_ZaiBumonHojoZandaka reference, so the row must be tied to a table that exposes these
' column properties. The event-argument class pairs a row with the DataRowAction applied to it,
' for handlers that match the delegate declared first.
Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonHojoZandakaData
    Inherits DataSet

    ''' <summary>
    ''' Handlers with this signature receive the sender and a C_ZaiBumonHojoZandakaRowChangeEvent,
    ''' and read the affected row and its DataRowAction through that argument's read-only
    ''' properties.
    ''' </summary>
    Public Delegate Sub C_ZaiBumonHojoZandakaRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonHojoZandakaRowChangeEvent)

    Partial Public Class C_ZaiBumonHojoZandakaRow
        Inherits DataRow

        ''' <summary>
        ''' Returns True only when the column holds DBNull; a stored zero is not null, so a row
        ''' whose amount is 0 gives False. DataRow.IsNull resolves the name against the row's table
        ''' on every call, and throws ArgumentException if the name is not in that table. For a row
        ''' that has been Deleted, there is no default record to read, so this throws
        ''' DeletedRowInaccessibleException instead of returning a result.
        ''' </summary>
        Public Function IsKashikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Goes through the row's string indexer like any other assignment, so ColumnChanging and
        ''' ColumnChanged fire. An Unchanged row becomes Modified, unless an edit opened with
        ''' BeginEdit is pending, in which case the value waits in the proposed version until
        ''' EndEdit. If the column has AllowDBNull set to False the write throws
        ''' NoNullAllowedException, and a ReadOnly column throws ReadOnlyException.
        ''' </summary>
        Public Sub SetKashikataHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same test as IsKashikataHasseiGaku11KessanNashiNull, but for the HasseiGaku11KessanNashi
        ''' column. Each Is/Set pair in this class addresses exactly one column, so checking or
        ''' clearing one figure never touches its siblings for the same period.
        ''' </summary>
        Public Function IsHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clearing this column does not recompute or clear Zandaka11KessanNashi. The row stores
        ''' each figure independently, so any related columns must be cleared or reset separately.
        ''' </summary>
        Public Sub SetHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Example: a row holding 1500 in Zandaka11KessanNashi returns False. After
        ''' SetZandaka11KessanNashiNull it returns True, and reading the column through the indexer
        ''' then yields DBNull.Value rather than a number.
        ''' </summary>
        Public Function IsZandaka11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka11KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Because the write goes through the indexer, calling this inside BeginEdit and then
        ''' calling CancelEdit restores the previous value. Outside an edit, RejectChanges on the
        ''' row brings back the last accepted value until AcceptChanges is called.
        ''' </summary>
        Public Sub SetZandaka11KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka11KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' In this file, the KessanNashi columns for periods 12 and 13 come in four kinds each
        ''' (Karikata, Kashikata, Hassei and Zandaka), with one Is/Set pair per kind.
        ''' </summary>
        Public Function IsKarikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The column name is read from the table's column property at call time rather than
        ''' cached. If that DataColumn's ColumnName is changed, this check still points at the same
        ''' column.
        ''' </summary>
        Public Function IsKashikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null here is distinct from a zero balance. Code that totals Zandaka12KessanNashi
        ''' across rows should test this first, because converting DBNull.Value with CDec or
        ''' Convert.ToDecimal throws InvalidCastException.
        ''' </summary>
        Public Function IsZandaka12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka12KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka12KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka12KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Example: with both KarikataHasseiGaku13KessanNashi and KashikataHasseiGaku13KessanNashi
        ''' null, each Is...Null call returns True on its own. No combined check exists, so a caller
        ''' needing both must test them one by one.
        ''' </summary>
        Public Function IsKarikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Last KessanNashi check in this file; the same pattern continues below for the plain
        ''' period columns.
        ''' </summary>
        Public Function IsZandaka13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka13KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka13KessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka13KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The plain period columns start here. For each period number from 1 to 13, this file
        ''' gives Karikata, Kashikata, Hassei and Zandaka an Is/Set pair, 52 pairs in all. They use
        ''' the same name-based lookup as the KessanNashi pairs above.
        ''' </summary>
        Public Function IsKarikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Example: on a loaded row whose RowState is Unchanged, this sets KarikataHasseiGaku1 to
        ''' DBNull and changes RowState to Modified. The row then appears in
        ''' GetChanges(DataRowState.Modified) on its table.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the default version: the proposed value while an edit is open, otherwise the
        ''' current value. A SetHasseiGaku1Null made inside BeginEdit is already visible here before
        ''' EndEdit.
        ''' </summary>
        Public Function IsHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Only the default version is tested. After SetZandaka1Null on a previously accepted row,
        ''' this returns True while the row's Original version still holds the old value until
        ''' AcceptChanges.
        ''' </summary>
        Public Function IsZandaka1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka1Column.ColumnName)
        End Function

        Public Sub SetZandaka1Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka1Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Only the period number differs from the KarikataHasseiGaku1 pair, and each number maps
        ''' to its own column property. Using a wrong number silently targets another period's
        ''' column rather than failing.
        ''' </summary>
        Public Function IsKarikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' On a row removed with Delete, this sub throws DeletedRowInaccessibleException, because a
        ''' deleted row has no current record to write to.
        ''' </summary>
        Public Function IsZandaka2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka2Column.ColumnName)
        End Function

        Public Sub SetZandaka2Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka3Column.ColumnName)
        End Function

        Public Sub SetZandaka3Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka4Column.ColumnName)
        End Function

        Public Sub SetZandaka4Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka5Column.ColumnName)
        End Function

        Public Sub SetZandaka5Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka6Column.ColumnName)
        End Function

        Public Sub SetZandaka6Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka7Column.ColumnName)
        End Function

        Public Sub SetZandaka7Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka8Column.ColumnName)
        End Function

        Public Sub SetZandaka8Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka9Column.ColumnName)
        End Function

        Public Sub SetZandaka9Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Periods 10 through 13 use two-digit suffixes. Zandaka10 is its own column and unrelated
        ''' to Zandaka1, despite the shared prefix.
        ''' </summary>
        Public Function IsZandaka10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka10Column.ColumnName)
        End Function

        Public Sub SetZandaka10Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The plain Zandaka11 column and Zandaka11KessanNashi are separate columns, so either can
        ''' be null while the other holds a value.
        ''' </summary>
        Public Function IsZandaka11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka11Column.ColumnName)
        End Function

        Public Sub SetZandaka11Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka12Column.ColumnName)
        End Function

        Public Sub SetZandaka12Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka12Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Example: a row with Zandaka13 = -200 returns False. Only DBNull makes this True, so
        ''' negative and zero figures both count as present.
        ''' </summary>
        Public Function IsZandaka13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZandaka.Zandaka13Column.ColumnName)
        End Function

        ''' <summary>
        ''' Like every Set...Null here, this writes System.Convert.DBNull, which is the same object
        ''' as DBNull.Value and not Nothing.
        ''' </summary>
        Public Sub SetZandaka13Null()
            Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka13Column.ColumnName) = System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Carries one row and the action applied to it. DebuggerStepThrough makes the debugger step
    ''' over its constructor and property getters instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class C_ZaiBumonHojoZandakaRowChangeEvent
        Inherits System.EventArgs

        ''' <summary>
        ''' Set once in the constructor and exposed only through the read-only Row property, so the
        ''' row cannot be swapped after the argument is built. No null check is made, so Nothing
        ''' passes through unchanged.
        ''' </summary>
        Private eventRow As C_ZaiBumonHojoZandakaRow

        ''' <summary>
        ''' Holds the DataRowAction supplied at construction, such as Add, Change or Delete. It is
        ''' never checked against the row's actual RowState.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' MyBase.New runs the parameterless EventArgs constructor before the two fields are
        ''' filled.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiBumonHojoZandakaRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the same row instance given to the constructor, so edits a handler makes through
        ''' it change that row itself.
        ''' </summary>
        Public ReadOnly Property Row() As C_ZaiBumonHojoZandakaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Returns the action exactly as supplied. An argument built with DataRowAction.Delete
        ''' reports Delete whatever later happens to the row.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
