Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShZeigakuOutput1Data
	Inherits Global.System.Data.DataSet
	
	Partial Public Class C_ZaiShZeigakuOutput1Row
		Inherits Global.System.Data.DataRow
		
        Public Property ZenZenJisseki11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki11' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki11Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki12() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki12Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki12Column.ColumnName) = value
			End Set
		End Property
		
        Public Property ZenZenJisseki12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki12' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki12Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki13() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki13Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki13Column.ColumnName) = value
			End Set
		End Property
		
        Public Property ZenZenJisseki13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki13' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki13Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki14() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki14Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki14Column.ColumnName) = value
			End Set
		End Property
		
        Public Property ZenZenJisseki14() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki14' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki14Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki15() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki15Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki15Column.ColumnName) = value
			End Set
		End Property
		
        Public Property ZenZenJisseki15() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki15' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki15Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki16() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki16Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki16Column.ColumnName) = value
			End Set
		End Property
		
        Public Property ZenZenJisseki16() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki16' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki16Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki17() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki17Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki17Column.ColumnName) = value
			End Set
		End Property
		
        Public Property ZenZenJisseki17() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki17' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki17Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki18() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki18Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki18Column.ColumnName) = value
			End Set
		End Property
		
        Public Property ZenZenJisseki18() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki18' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki18Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki19() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki19Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki19Column.ColumnName) = value
			End Set
		End Property
		
        Public Property ZenZenJisseki19() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki19' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki19Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki20() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki20Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki20Column.ColumnName) = value
			End Set
		End Property
		
        Public Property ZenZenJisseki20() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki20' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki20Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NZenZenJisseki21() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki21Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki21Column.ColumnName) = value
			End Set
		End Property
		
        Public Property ZenZenJisseki21() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenZenJisseki21' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenZenJisseki21Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKbnName13() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KbnName13Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KbnName13Column.ColumnName) = value
			End Set
		End Property
		
        '区分名称_13
        Public Property KbnName13() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.KbnName13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KbnName13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KbnName13Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKbnName23() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KbnName23Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KbnName23Column.ColumnName) = value
			End Set
		End Property
		
        '区分名称_23
        Public Property KbnName23() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.KbnName23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KbnName23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KbnName23Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKbnName33() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KbnName33Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KbnName33Column.ColumnName) = value
			End Set
		End Property
		
        '区分名称_33
        Public Property KbnName33() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.KbnName33Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KbnName33' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KbnName33Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuA1() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA1Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA1Column.ColumnName) = value
			End Set
		End Property
		
        Public Property KingakuA1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA1Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuA1_1() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA1_1Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA1_1Column.ColumnName) = value
			End Set
		End Property
		
        Public Property KingakuA1_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA1_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA1_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA1_1Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuA2() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA2Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA2Column.ColumnName) = value
			End Set
		End Property
		
        Public Property KingakuA2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA2Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuA3() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA3Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA3Column.ColumnName) = value
			End Set
		End Property
		
        Public Property KingakuA3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA3Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuA4() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA4Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA4Column.ColumnName) = value
			End Set
		End Property
		
        Public Property KingakuA4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA4Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuA5() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA5Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA5Column.ColumnName) = value
			End Set
		End Property
		
        Public Property KingakuA5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA5Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuA5_1() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA5_1Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA5_1Column.ColumnName) = value
			End Set
		End Property
		
        Public Property KingakuA5_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA5_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA5_1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA5_1Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuA6() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA6Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA6Column.ColumnName) = value
			End Set
		End Property
		
        Public Property KingakuA6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA6Column.ColumnName) = value
            End Set
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NKingakuA7() As Object
			Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA7Column.ColumnName)
			End Get
			Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA7Column.ColumnName) = value
			End Set
		End Property
		
        Public Property KingakuA7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA7Column.ColumnName) = value
            End Set
        End Property
        
	End Class
	
End Class
