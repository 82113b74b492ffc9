' Holds part of a typed DataSet's row class and its row-change event types. The row methods come
' in pairs for each amount column of periods 12 and 13: one tests whether the cell holds DBNull,
' and the other writes DBNull into it. Each method looks up its column by name through the row's
' table field, so the table must define that column. The event class and the delegate let a
' handler receive a typed row together with the DataRowAction that was applied to it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class CZaiBumonGokeiZandakaData
	Inherits DataSet
	
    Partial Public Class C_ZaiBumonGokeiZandakaRow
        Inherits DataRow
		
		''' <summary>
		''' Uses DataRow.IsNull with the column name, so it returns True only when the stored value
		''' is DBNull, and never when the amount is zero.
		''' </summary>
		Public Function IsKashikataHasseiGaku12Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12Column.ColumnName)
		End Function
		
		''' <summary>
		''' Writes DBNull through the row's string indexer. The matching Is...Null call then returns
		''' True until a real value is assigned again.
		''' </summary>
		Public Sub SetKashikataHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku12Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka12Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12Column.ColumnName)
		End Function
		
		Public Sub SetZandaka12Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku12Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku12Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku12Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' The period-13 group starts here and repeats the period-12 pattern, but it begins with a
		''' Karikata column. No period-12 Karikata pair appears among these methods.
		''' </summary>
		Public Function IsKarikataHasseiGaku13Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku13Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku13Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka13Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13Column.ColumnName)
		End Function
		
		Public Sub SetZandaka13Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku13Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku13Null() As Boolean
			Return IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku13Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName) = System.Convert.DBNull
		End Sub
	End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiBumonGokeiZandakaRowChangeEvent
        Inherits EventArgs
		
		''' <summary>
		''' Set only by the constructor, so a handler always sees the row that was passed in when
		''' the argument was built.
		''' </summary>
		Private eventRow As C_ZaiBumonGokeiZandakaRow
		
		''' <summary>
		''' Records which DataRowAction, such as Add, Change or Delete, happened to the row.
		''' </summary>
		Private eventAction As DataRowAction
		
		''' <summary>
		''' Stores both arguments unchanged and does not check them. Passing Nothing for row makes
		''' the Row property return Nothing.
		''' </summary>
		Public Sub New(ByVal row As C_ZaiBumonGokeiZandakaRow, ByVal action As DataRowAction)
			MyBase.New
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		''' <summary>
		''' Has no setter, so the row cannot be swapped while handlers run.
		''' </summary>
		Public ReadOnly Property Row() As C_ZaiBumonGokeiZandakaRow
			Get
				Return Me.eventRow
			End Get
		End Property
		
		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Handlers take the sender plus the typed argument, which lets them read e.Row without casting
	''' from DataRow.
	''' </summary>
	Public Delegate Sub C_ZaiBumonGokeiZandakaRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonGokeiZandakaRowChangeEvent)
	
End Class
