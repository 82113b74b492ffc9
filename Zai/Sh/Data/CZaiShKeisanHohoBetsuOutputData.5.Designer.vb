Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class CZaiShKeisanHohoBetsuOutputData
	Inherits DataSet
	
	Partial Public Class C_ZaiShKeisanHohoBetsuOutputRow
		Inherits DataRow
		
		Public Property HonsokuKobetsuKingaku8 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku8Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku8' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku8Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku9 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku9Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku9Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku9 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku9Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku9' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku9Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku10 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku10Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku10Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku10 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku10Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku10' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku10Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku11 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku11Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku11Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku11 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku11Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku11' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku11Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku12 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku12 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku12Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku12' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku12Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku13 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku13 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku13Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku13' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku13Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku14 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku14Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku14Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku14 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku14Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku14' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku14Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku15 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku15Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku15Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku15 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku15Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku15' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku15Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku16 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku16Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku16Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku16 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku16Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku16' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku16Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku17 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku17Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku17Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku17 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku17Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku17' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku17Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku18 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku18Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku18Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku18 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku18Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku18' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku18Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuKingaku19 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku19Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku19Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuKingaku19 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku19Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuKingaku19' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuKingaku19Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuKobetsuUriageRate20 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuUriageRate20Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuUriageRate20Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuKobetsuUriageRate20 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuUriageRate20Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuKobetsuUriageRate20' の値は "& _ 
							"DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuKobetsuUriageRate20Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuIkkatsuKingaku1 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku1Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku1Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuIkkatsuKingaku1 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku1Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku1' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku1Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuIkkatsuKingaku2 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku2Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku2Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuIkkatsuKingaku2 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku2Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku2' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku2Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuIkkatsuKingaku3 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku3Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku3Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuIkkatsuKingaku3 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku3Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku3' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku3Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuIkkatsuKingaku4 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku4Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku4Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuIkkatsuKingaku4 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku4Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku4' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku4Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuIkkatsuKingaku5 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku5Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku5Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuIkkatsuKingaku5 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku5Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku5' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku5Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuIkkatsuKingaku6 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku6Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku6Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuIkkatsuKingaku6 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku6Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku6' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku6Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuIkkatsuKingaku7 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku7Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku7Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HonsokuIkkatsuKingaku7 As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku7Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuIkkatsuKingaku7' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku7Column.ColumnName) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NHonsokuIkkatsuKingaku8 As Object
			Get
				Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku8Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuIkkatsuKingaku8Column.ColumnName) = value
			End Set
		End Property
		
	End Class
	
End Class
