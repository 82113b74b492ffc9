' Provides null checks and null setters for a set of numbered amount columns on a typed DataRow,
' along with the event-argument class and delegate used to report changes to such rows. Each check
' resolves its column's name through the row's table field and asks DataRow.IsNull. Each setter
' writes System.Convert.DBNull through the row's name indexer. The event-argument class captures a
' row and a DataRowAction once, at construction, and exposes them read-only to handlers whose
' signature the delegate defines.
Option Strict Off
Option Explicit On

Partial Public Class CZaiGokeiKamokuZandakaData
    Inherits System.Data.DataSet
	
	Partial Public Class C_ZaiGokeiKamokuZandakaRow
		Inherits System.Data.DataRow
		
		''' <summary>
		''' The column is looked up by the name taken from the table's column object. If a column is
		''' renamed in the table schema, this check follows the rename without any change here.
		''' </summary>
		Public Function IsHasseiGaku9Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9Column.ColumnName)
		End Function
		
		''' <summary>
		''' This is an ordinary indexer assignment, so the usual DataRow rules apply: ColumnChanging
		''' and ColumnChanged fire, the row's RowState changes, and the call throws if the column
		''' does not allow DBNull.
		''' </summary>
		Public Sub SetHasseiGaku9Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Zandaka9 and HasseiGaku9 are the only number-9 columns handled in this file. From 10 on,
		''' each number has four columns, handled in the order Karikata, Kashikata, HasseiGaku,
		''' Zandaka.
		''' </summary>
		Public Function IsZandaka9Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9Column.ColumnName)
		End Function
		
		Public Sub SetZandaka9Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' Helpers for numbers 10 to 13 follow the same pattern: an Is...Null check paired with a
		''' Set...Null setter. A new column should get the same pair, built from its own Column
		''' property.
		''' </summary>
		Public Function IsKarikataHasseiGaku10Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku10Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku10Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku10Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku10Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku10Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka10Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10Column.ColumnName)
		End Function
		
		Public Sub SetZandaka10Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku11Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku11Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku11Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku11Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku11Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku11Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka11Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11Column.ColumnName)
		End Function
		
		Public Sub SetZandaka11Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku12Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku12Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku12Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku12Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku12Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku12Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka12Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12Column.ColumnName)
		End Function
		
		Public Sub SetZandaka12Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku13Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku13Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku13Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku13Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku13Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku13Null()
			Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka13Null() As Boolean
			Return IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13Column.ColumnName)
		End Function
		
		Public Sub SetZandaka13Null()
			' This is the last setter in this part of the class. Like the others, it can be undone
			' only by assigning a real value through the row.
			Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13Column.ColumnName) = System.Convert.DBNull
		End Sub
	End Class

    
    '''<summary>
    '''Row event argument class
    '''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class C_ZaiGokeiKamokuZandakaRowChangeEvent
		Inherits System.EventArgs
		
		''' <summary>
		''' This field and eventAction are set only in the constructor, so handlers see the values
		''' the event was raised with.
		''' </summary>
		Private eventRow As C_ZaiGokeiKamokuZandakaRow
		
		''' <summary>
		''' The DataRowAction tells handlers what happened to the row, for example Add, Change or
		''' Delete.
		''' </summary>
		Private eventAction As System.Data.DataRowAction
		
		''' <summary>
		''' Neither argument is validated, so a Nothing row is stored as given and returned by Row.
		''' </summary>
		Public Sub New(ByVal row As C_ZaiGokeiKamokuZandakaRow, ByVal action As System.Data.DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		''' <summary>
		''' This returns the same row object that was passed to the constructor. Edits made through
		''' it by a handler change the live row in the table.
		''' </summary>
		Public ReadOnly Property Row() As C_ZaiGokeiKamokuZandakaRow
			Get
				Return Me.eventRow
			End Get
		End Property
		
		Public ReadOnly Property Action() As System.Data.DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Handlers for events carrying a C_ZaiGokeiKamokuZandakaRowChangeEvent must match this
	''' sender-and-argument signature.
	''' </summary>
	Public Delegate Sub C_ZaiGokeiKamokuZandakaRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiGokeiKamokuZandakaRowChangeEvent)
End Class
