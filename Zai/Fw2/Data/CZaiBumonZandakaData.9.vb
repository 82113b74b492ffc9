' Adds per-column null helpers to the typed row class of this DataSet, plus the argument and
' delegate types for row-change notifications. Every helper gets its column from the row's
' tableC_ZaiBumonZandaka field, takes that column's ColumnName, and passes the name to the DataRow
' indexer or to IsNull. The Is…Null methods only read. The Set…Null methods write
' System.Convert.DBNull through the normal DataRow edit path, so that path's checks and events
' apply. C_ZaiBumonZandakaRowChangeEvent pairs a row with the DataRowAction that affected it, and
' the delegate gives handlers a matching signature.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class CZaiBumonZandakaData
    Inherits System.Data.DataSet
	
	Partial Public Class C_ZaiBumonZandakaRow
		Inherits System.Data.DataRow
		
        ''' <summary>
        ''' Writing System.Convert.DBNull is how ADO.NET marks a value as absent. If the column's
        ''' AllowDBNull is False, the assignment throws NoNullAllowedException and the old value
        ''' stays.
        ''' </summary>
        Public Sub SetKashikataHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Returns True only when the stored value is DBNull. A row whose HasseiGaku3 holds 0
		''' returns False, so a zero amount and an absent amount stay distinct; callers that must
		''' tell them apart should test this before reading the value.
		''' </summary>
		Public Function IsHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku3Column.ColumnName)
		End Function
		
		''' <summary>
		''' On an Unchanged row, a write outside BeginEdit/EndEdit leaves RowState as Modified.
		''' GetChanges and a data adapter's Update then treat the row as changed, and RejectChanges
		''' restores the earlier value.
		''' </summary>
		Public Sub SetHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku3Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Example: after SetZandaka3Null, IsZandaka3Null returns True. After
		''' Me(tableC_ZaiBumonZandaka.Zandaka3Column.ColumnName) = 1500, it returns False again.
		''' </summary>
		Public Function IsZandaka3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka3Column.ColumnName)
		End Function
		
		''' <summary>
		''' Writing to a row whose RowState is Deleted throws DeletedRowInaccessibleException, so
		''' callers must not use these setters on deleted rows.
		''' </summary>
		Public Sub SetZandaka3Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka3Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' The column object is read from tableC_ZaiBumonZandaka on every call, so the lookup
		''' follows whatever ColumnName the column has at that moment. If that field is Nothing, the
		''' call throws NullReferenceException.
		''' </summary>
		Public Function IsHaifuHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3Column.ColumnName)
		End Function
		
		''' <summary>
		''' The write raises the table's ColumnChanging and ColumnChanged events before the row
		''' counts as changed. A ColumnChanging handler that throws stops the value from being
		''' stored.
		''' </summary>
		Public Sub SetHaifuHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku3Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' IsNull reads the row's default version: the proposed value while an edit is open,
		''' otherwise the current value. Calling SetHaifuRuikeiGaku3Null inside BeginEdit therefore
		''' makes this return True before EndEdit, and CancelEdit undoes it.
		''' </summary>
		Public Function IsHaifuRuikeiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku3Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku3Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' From here on, the Karikata, Kashikata, HasseiGaku, Zandaka, HaifuHasseiGaku and
		''' HaifuRuikeiGaku helpers repeat for each number from 4 to 13, differing only in the
		''' column they resolve. A new column of the same kind needs its own IsXNull and SetXNull
		''' pair in the same form.
		''' </summary>
		Public Function IsKarikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4Column.ColumnName)
		End Function
		
		''' <summary>
		''' The column is passed to the indexer by name, not by DataColumn object, so each call does
		''' a name lookup in the table's column collection. Over many rows in a loop, that is one
		''' extra lookup per call.
		''' </summary>
		Public Sub SetKarikataHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' As with the other checks, a stored 0 gives False here; only DBNull gives True.
		''' </summary>
		Public Function IsHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku4Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku4Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka4Column.ColumnName)
		End Function
		
		''' <summary>
		''' Clearing Zandaka4 does not touch the other numbered columns, so callers that keep
		''' related numbered columns consistent must clear each one themselves.
		''' </summary>
		Public Sub SetZandaka4Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka4Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku4Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku4Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku4Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Same pattern for number 5: True only when KarikataHasseiGaku5 holds DBNull, whatever its
		''' data type.
		''' </summary>
		Public Function IsKarikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku5Column.ColumnName)
		End Function
		
		''' <summary>
		''' Setting DBNull on a row whose HasseiGaku5 is already DBNull still goes through the
		''' indexer, so ColumnChanging and ColumnChanged are raised again.
		''' </summary>
		Public Sub SetHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku5Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka5Column.ColumnName)
		End Function
		
		Public Sub SetZandaka5Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka5Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku5Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Same pattern for number 6. A row that is Detached from its table can still be checked,
		''' because IsNull needs only the row and its column.
		''' </summary>
		Public Function IsKarikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku6Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku6Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka6Column.ColumnName)
		End Function
		
		''' <summary>
		''' A row being filled or merged can have this value overwritten again afterwards, so
		''' clearing only lasts until the next write to Zandaka6.
		''' </summary>
		Public Sub SetZandaka6Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka6Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku6Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Same pattern for number 7. The answer reflects the value at the moment of the call and
		''' is not cached, so check again after any later write.
		''' </summary>
		Public Function IsKarikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku7Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku7Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku7Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka7Column.ColumnName)
		End Function
		
		''' <summary>
		''' After this call, Zandaka7 returns to its original value only through RejectChanges or
		''' CancelEdit; AcceptChanges makes DBNull the new original.
		''' </summary>
		Public Sub SetZandaka7Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka7Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku7Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku7Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku7Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku7Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku7Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Same pattern for number 8. A value such as -250 is not null, so negative amounts also
		''' give False.
		''' </summary>
		Public Function IsKarikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku8Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku8Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku8Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku8Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka8Column.ColumnName)
		End Function
		
		''' <summary>
		''' Clearing Zandaka8 here and then reading it back through a typed accessor for a
		''' value-type column would meet DBNull, so readers should test IsZandaka8Null first.
		''' </summary>
		Public Sub SetZandaka8Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka8Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku8Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku8Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku8Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku8Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku8Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Same pattern for number 9. The check does not alter the row or raise any event, so
		''' calling it in handlers does not recurse.
		''' </summary>
		Public Function IsKarikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku9Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku9Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku9Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku9Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka9Column.ColumnName)
		End Function
		
		''' <summary>
		''' As elsewhere, if Zandaka9Column does not allow nulls, this throws instead of clearing,
		''' and the row keeps its previous value.
		''' </summary>
		Public Sub SetZandaka9Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka9Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku9Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku9Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku9Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku9Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku9Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Same pattern for number 10. It resolves KarikataHasseiGaku10Column, so a table without
		''' that column makes the call throw.
		''' </summary>
		Public Function IsKarikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku10Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku10Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku10Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku10Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka10Column.ColumnName)
		End Function
		
		''' <summary>
		''' For an Added row that was never saved, clearing Zandaka10 just changes the pending
		''' value; RowState stays Added.
		''' </summary>
		Public Sub SetZandaka10Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka10Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku10Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku10Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku10Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku10Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku10Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Same pattern for number 11. True means DBNull only; whether the value started as DBNull
		''' or was cleared later cannot be told apart here.
		''' </summary>
		Public Function IsKarikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku11Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku11Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku11Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku11Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka11Column.ColumnName)
		End Function
		
		''' <summary>
		''' If a ColumnChanging handler on the table rejects the value by throwing, Zandaka11 keeps
		''' its old content and the exception reaches the caller.
		''' </summary>
		Public Sub SetZandaka11Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka11Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku11Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku11Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku11Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Same pattern for number 12. Checking a Deleted row's current value is not possible, so
		''' the check is meant for rows that are not deleted.
		''' </summary>
		Public Function IsKarikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka12Column.ColumnName)
		End Function
		
		''' <summary>
		''' Clearing Zandaka12 counts as a change in GetChanges like any other write, even when the
		''' caller only meant to blank a display value.
		''' </summary>
		Public Sub SetZandaka12Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku12Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Same pattern for number 13, the highest number handled by these helpers; a row with a 0
		''' here still returns False.
		''' </summary>
		Public Function IsKarikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka13Column.ColumnName)
		End Function
		
		''' <summary>
		''' As with the lower numbers, this goes through the indexer with Zandaka13Column's name and
		''' follows the same null-permission and row-state rules.
		''' </summary>
		Public Sub SetZandaka13Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13Column.ColumnName)
		End Function
		
		''' <summary>
		''' This is the last pair. Clearing HaifuRuikeiGaku13 leaves HaifuHasseiGaku13 and the other
		''' columns as they were.
		''' </summary>
		Public Sub SetHaifuRuikeiGaku13Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class C_ZaiBumonZandakaRowChangeEvent
		Inherits System.EventArgs
		
		''' <summary>
		''' Holds the row the notification is about. Only the constructor sets it, so it stays the
		''' same for the life of the event object.
		''' </summary>
		Private eventRow As C_ZaiBumonZandakaRow
		
		''' <summary>
		''' Holds the DataRowAction, such as Add, Change or Delete, that describes what happened to
		''' eventRow.
		''' </summary>
		Private eventAction As System.Data.DataRowAction
		
        ''' <summary>
        ''' Stores both arguments as given without checking them, so a Nothing row reaches handlers
        ''' unchanged. The class's DebuggerStepThrough attribute makes the debugger step over this
        ''' code.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiBumonZandakaRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
		
        ''' <summary>
        ''' Returns the stored row read-only. Because C_ZaiBumonZandakaRow is a reference type, a
        ''' handler that edits values through it changes the same object that was passed to the
        ''' constructor.
        ''' </summary>
        Public ReadOnly Property Row() As C_ZaiBumonZandakaRow
            Get
                Return Me.eventRow
            End Get
        End Property
		
        ''' <summary>
        ''' Lets a handler branch on what occurred. When this is DataRowAction.Delete, the row's
        ''' current values may no longer be readable, so Delete is best checked before touching
        ''' Row's columns.
        ''' </summary>
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
	End Class
	
	''' <summary>
	''' Handlers with this signature receive the sender as Object and the typed argument, so they
	''' can read e.Row and e.Action without casting.
	''' </summary>
	Public Delegate Sub C_ZaiBumonZandakaRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonZandakaRowChangeEvent)
	
End Class
