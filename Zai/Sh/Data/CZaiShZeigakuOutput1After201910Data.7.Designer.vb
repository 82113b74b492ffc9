Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShZeigakuOutput1After201910Data
	Inherits Global.System.Data.DataSet
	
	Partial Public Class C_ZaiShZeigakuOutput1After201910Row
		Inherits Global.System.Data.DataRow
		
		Public Property ZenZenJisseki9() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki9Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki9' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki9Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki10() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki10Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki10Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki10() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki10Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki10' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki10Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki11() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki11Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki11Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki11() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki11Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki11' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki11Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki12() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki12' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki12Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki13() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki13' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki13Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki14() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki14Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki14Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki14() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki14Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki14' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki14Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki15() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki15Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki15Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki15() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki15Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki15' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki15Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki16() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki16Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki16Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki16() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki16Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki16' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki16Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki17() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki17Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki17Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki17() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki17Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki17' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki17Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki18() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki18Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki18Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki18() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki18Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki18' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki18Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki19() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki19Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki19Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki19() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki19Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki19' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki19Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki20() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki20Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki20Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki20() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki20Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki20' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki20Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki21() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki21Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki21Column.ColumnName) = value
			End Set
		End Property
		
		Public Property ZenZenJisseki21() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki21Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki21' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki21Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKbnName13() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KbnName13() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KbnName13' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName13Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKbnName23() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName23Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName23Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KbnName23() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName23Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KbnName23' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName23Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKbnName33() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName33Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName33Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KbnName33() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName33Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KbnName33' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KbnName33Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuX1() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KingakuX1() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX1' の値は DBNull です" &
							"。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuX1_1() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1_1Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1_1Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KingakuX1_1() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1_1Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX1_1' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1_1Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuX1_2() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1_2Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1_2Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KingakuX1_2() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1_2Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX1_2' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX1_2Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuX2() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX2Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX2Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KingakuX2() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX2Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX2' の値は DBNull です" &
							"。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX2Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuX3() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX3Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX3Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KingakuX3() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX3Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX3' の値は DBNull です" &
							"。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX3Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuX4() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX4Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX4Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KingakuX4() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX4Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX4' の値は DBNull です" &
							"。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX4Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuX5() As Object
			Get
				Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5Column.ColumnName) = value
			End Set
		End Property
		
	End Class
	
End Class
