Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput1Data
    Inherits Global.System.Data.DataSet
    
	Partial Public Class C_ZaiShZeigakuOutput1Row
		Inherits Global.System.Data.DataRow
		
        Public Property Yosoku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku10() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku11() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku12() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku13() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku14() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku15() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku16() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku17() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku18() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku19() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku20() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku20Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoku21() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku21Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Yosoku21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'Yosoku21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.Yosoku21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki7() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki8() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'ZenJisseki9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki10() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.ZenJisseki10Column.ColumnName) = value
            End Set
        End Property
		
	End Class
	
End Class
