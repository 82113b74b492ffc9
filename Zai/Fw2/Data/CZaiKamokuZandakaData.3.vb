' Gives rows of the C_ZaiKamokuZandaka table typed access to numbered amount columns 9 through 13,
' plus DBNull helpers for the ID, code, name and Kbn columns. For the amount columns, an
' N-prefixed property reads and writes the raw cell as Object, so DBNull passes through untouched.
' The same-named Decimal property sends the cell through NullReplace.NDec and rewraps any
' InvalidCastException as a StrongTypingException. Both members of a pair address one cell by
' column name, so a value written through either is what the other reads. The Is...Null functions
' and Set...Null subs test and store DBNull directly through DataRow.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiKamokuZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKamokuZandakaRow
        Inherits Global.System.Data.DataRow
        
		''' <summary>
		''' The Decimal view of the HasseiGaku9 cell. What a DBNull cell yields depends on
		''' NullReplace.NDec, not on DataRow.
		''' </summary>
		Public Property HasseiGaku9() As Decimal
			Get
				' Only InvalidCastException is caught. An ArgumentException for an unknown column
				' name, or an exception from reading a deleted row, reaches the caller unchanged.
				Try 
					' The cell is found through the column's ColumnName string on every read, so
					' each call does a name lookup in the table's column collection.
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku9Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					' The caught exception becomes InnerException, so the detail of the failed
					' conversion stays available beneath the fixed message.
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku9' の値は DBNull です。", e)
				End Try
			End Get
			Set
				' A Decimal can never be DBNull, so this setter cannot clear the cell. DataRow
				' still converts the boxed value to the column's DataType and throws
				' ArgumentException if it cannot.
				Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku9Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Returns exactly what the cell holds, DBNull.Value included, so a caller can test for an
		''' empty Zandaka9 before touching the Decimal property.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZandaka9() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka9Column.ColumnName)
			End Get
			Set
				' Accepts any Object, so assigning DBNull.Value here is how the Zandaka9 cell is
				' emptied. DataRow throws ArgumentException for a value it cannot store in the
				' column's type.
				Me(Me.tableC_ZaiKamokuZandaka.Zandaka9Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Shares the Zandaka9 cell with NZandaka9. For example, after Zandaka9 = 250D, NZandaka9
		''' returns a boxed 250 in the column's own type.
		''' </summary>
		Public Property Zandaka9() As Decimal
			Get
				Try 
					' The raw cell goes to NDec unchanged. Any conversion, including the handling
					' of DBNull, happens inside NDec.
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka9Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka9' の値は DBNull です。", e)
				End Try
			End Get
			Set
				' Writing here also changes what NZandaka9 returns, because both go through the
				' same column name.
				Me(Me.tableC_ZaiKamokuZandaka.Zandaka9Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' The raw Object side of the KarikataHasseiGaku10 cell. Use it to read or write DBNull.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKarikataHasseiGaku10() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName)
			End Get
			Set
				' A DBNull written here is later seen by KarikataHasseiGaku10 only through NDec's
				' conversion.
				Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal side of the KarikataHasseiGaku10 cell, built the same way as the column 9
		''' accessors.
		''' </summary>
		Public Property KarikataHasseiGaku10() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					' The message is split into two literals only for line length. It concatenates
					' to the same form used by the shorter column names.
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku10' の値は DBNull" & _ 
							"です。", e)
				End Try
			End Get
			Set
				' Stores the boxed Decimal. Any column-type mismatch surfaces as DataRow's
				' ArgumentException, not as a StrongTypingException.
				Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw access to the KashikataHasseiGaku10 cell. The Karikata and Kashikata columns are
		''' separate cells with no link between them in this code.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKashikataHasseiGaku10() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal side of KashikataHasseiGaku10. A cast failure is reported under this column's
		''' name in the StrongTypingException message.
		''' </summary>
		Public Property KashikataHasseiGaku10() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					' Same two-literal message construction as the other long column names.
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku10' の値は DBNull" & _ 
							"です。", e)
				End Try
			End Get
			Set
				' Nothing here updates HasseiGaku10 or Zandaka10. Every setter touches only its
				' own cell.
				Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Object accessor for HasseiGaku10. It performs no null check and no conversion in either
		''' direction.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHasseiGaku10() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku10Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku10Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal accessor for HasseiGaku10. Its getter gives no way to tell a DBNull cell apart
		''' from whatever value NDec substitutes; use NHasseiGaku10 or IsNull for that.
		''' </summary>
		Public Property HasseiGaku10() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku10Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					' The wrapping turns a framework cast error into the exception type used by
					' typed rows for null columns.
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku10' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku10Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw access to the Zandaka10 cell, including DBNull.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZandaka10() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka10Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.Zandaka10Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to Zandaka10 through NDec. Other properties in this class do not derive
		''' it from the HasseiGaku columns.
		''' </summary>
		Public Property Zandaka10() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka10Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka10' の値は DBNull です。", e)
				End Try
			End Get
			Set
				' Overwrites the Zandaka10 cell with a non-null value. NZandaka10 then returns
				' that value boxed.
				Me(Me.tableC_ZaiKamokuZandaka.Zandaka10Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to KarikataHasseiGaku11. It is the only accessor here that can read
		''' the cell without going through NDec.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKarikataHasseiGaku11() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to KarikataHasseiGaku11, with the same catch-and-wrap rule as the other
		''' numbered columns.
		''' </summary>
		Public Property KarikataHasseiGaku11() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku11' の値は DBNull" & _ 
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to KashikataHasseiGaku11. Assigning DBNull.Value empties the cell.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKashikataHasseiGaku11() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to KashikataHasseiGaku11. The column object is reached through the row's
		''' table field on each call, not cached in the row.
		''' </summary>
		Public Property KashikataHasseiGaku11() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku11' の値は DBNull" & _ 
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to HasseiGaku11.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHasseiGaku11() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku11Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku11Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to HasseiGaku11. An InvalidCastException from NDec becomes a
		''' StrongTypingException that names this column.
		''' </summary>
		Public Property HasseiGaku11() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku11Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku11' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku11Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to Zandaka11, with DBNull passed through as is.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZandaka11() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka11Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.Zandaka11Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to Zandaka11. Reads and writes target the same cell as NZandaka11.
		''' </summary>
		Public Property Zandaka11() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka11Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka11' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.Zandaka11Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to KarikataHasseiGaku12.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKarikataHasseiGaku12() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to KarikataHasseiGaku12. Other exception types thrown during the read are
		''' not wrapped.
		''' </summary>
		Public Property KarikataHasseiGaku12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku12' の値は DBNull" & _ 
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to KashikataHasseiGaku12.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKashikataHasseiGaku12() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to KashikataHasseiGaku12 through NDec.
		''' </summary>
		Public Property KashikataHasseiGaku12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku12' の値は DBNull" & _ 
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to HasseiGaku12.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHasseiGaku12() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to HasseiGaku12. Setting it replaces any DBNull previously written
		''' through NHasseiGaku12.
		''' </summary>
		Public Property HasseiGaku12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku12' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to Zandaka12.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZandaka12() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.Zandaka12Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to Zandaka12, using the same pattern as the other Zandaka columns.
		''' </summary>
		Public Property Zandaka12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka12' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.Zandaka12Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to KarikataHasseiGaku13, the highest numbered Karikata column in this
		''' class.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKarikataHasseiGaku13() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to KarikataHasseiGaku13.
		''' </summary>
		Public Property KarikataHasseiGaku13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku13' の値は DBNull" & _ 
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to KashikataHasseiGaku13.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKashikataHasseiGaku13() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to KashikataHasseiGaku13.
		''' </summary>
		Public Property KashikataHasseiGaku13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku13' の値は DBNull" & _ 
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to HasseiGaku13.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHasseiGaku13() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to HasseiGaku13.
		''' </summary>
		Public Property HasseiGaku13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku13' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Raw Object access to Zandaka13, the last numbered amount cell handled here.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZandaka13() As Object
			Get
				Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.Zandaka13Column.ColumnName) = value
			End Set
		End Property
		
		''' <summary>
		''' Decimal access to Zandaka13. Like every Decimal setter here, its setter cannot store
		''' DBNull.
		''' </summary>
		Public Property Zandaka13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka13' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiKamokuZandaka.Zandaka13Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsKamokuNaibuIDNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiKamokuZandaka.KamokuNaibuIDColumn.ColumnName)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetKamokuNaibuIDNull()
			' Convert.DBNull is the DBNull.Value singleton. For example, after
			' SetKamokuNaibuIDNull, IsKamokuNaibuIDNull returns True. If the column's AllowDBNull
			' is False, DataRow rejects the write with NoNullAllowedException.
			Me(Me.tableC_ZaiKamokuZandaka.KamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsHojoNaibuIDNull() As Boolean
			' True when the HojoNaibuID cell holds DBNull.
			Return Me.IsNull(Me.tableC_ZaiKamokuZandaka.HojoNaibuIDColumn.ColumnName)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetHojoNaibuIDNull()
			' Empties the HojoNaibuID cell. The same AllowDBNull rule applies as for
			' KamokuNaibuID.
			Me(Me.tableC_ZaiKamokuZandaka.HojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsKamokuCodeNull() As Boolean
			' True when the KamokuCode cell holds DBNull. KamokuCodeChar is a separate cell with
			' its own check.
			Return Me.IsNull(Me.tableC_ZaiKamokuZandaka.KamokuCodeColumn.ColumnName)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetKamokuCodeNull()
			' Clearing KamokuCode leaves KamokuCodeChar as it was; each pair of helpers touches
			' one column only.
			Me(Me.tableC_ZaiKamokuZandaka.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsKamokuCodeCharNull() As Boolean
			' True when the KamokuCodeChar cell holds DBNull.
			Return Me.IsNull(Me.tableC_ZaiKamokuZandaka.KamokuCodeCharColumn.ColumnName)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetKamokuCodeCharNull()
			' Empties KamokuCodeChar by storing DBNull.
			Me(Me.tableC_ZaiKamokuZandaka.KamokuCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsHojoCodeNull() As Boolean
			' True when the HojoCode cell holds DBNull.
			Return Me.IsNull(Me.tableC_ZaiKamokuZandaka.HojoCodeColumn.ColumnName)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetHojoCodeNull()
			' Empties HojoCode by storing DBNull.
			Me(Me.tableC_ZaiKamokuZandaka.HojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsKamokuHyojiNameNull() As Boolean
			' True when the KamokuHyojiName cell holds DBNull. An empty string is a stored value,
			' not DBNull, so it returns False.
			Return Me.IsNull(Me.tableC_ZaiKamokuZandaka.KamokuHyojiNameColumn.ColumnName)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetKamokuHyojiNameNull()
			' Empties KamokuHyojiName by storing DBNull.
			Me(Me.tableC_ZaiKamokuZandaka.KamokuHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsHojoNameNull() As Boolean
			' True when the HojoName cell holds DBNull.
			Return Me.IsNull(Me.tableC_ZaiKamokuZandaka.HojoNameColumn.ColumnName)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetHojoNameNull()
			' Empties HojoName by storing DBNull.
			Me(Me.tableC_ZaiKamokuZandaka.HojoNameColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsHojoHyojiNameNull() As Boolean
			' True when the HojoHyojiName cell holds DBNull.
			Return Me.IsNull(Me.tableC_ZaiKamokuZandaka.HojoHyojiNameColumn.ColumnName)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetHojoHyojiNameNull()
			' Empties HojoHyojiName by storing DBNull.
			Me(Me.tableC_ZaiKamokuZandaka.HojoHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Function IsYosoKbnNull() As Boolean
			' True when the YosoKbn cell holds DBNull.
			Return Me.IsNull(Me.tableC_ZaiKamokuZandaka.YosoKbnColumn.ColumnName)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Sub SetYosoKbnNull()
			' Empties YosoKbn by storing DBNull. A later IsYosoKbnNull then returns True until
			' some other value is written.
			Me(Me.tableC_ZaiKamokuZandaka.YosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
    End Class
    
End Class
