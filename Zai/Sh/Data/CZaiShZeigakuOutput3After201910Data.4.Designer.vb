Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput3After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput3After201910Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei4X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei5A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei5A' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei5B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei5B' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei5C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei5C' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei5X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei5X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei5XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei6A' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei6B' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei6C' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei6X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei6XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.HyojiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.HyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyojiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput3After201910.HyojiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'HyojiKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.HyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLineCount() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.LineCountColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.LineCountColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LineCount() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput3After201910.LineCountColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'LineCount' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.LineCountColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokurei() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.TokureiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.TokureiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tokurei() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput3After201910.TokureiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Tokurei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.TokureiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'MinashiKingaku1A' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'MinashiKingaku1B' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'MinashiKingaku1C' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku1X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'MinashiKingaku1X' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku2A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'MinashiKingaku2A' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku2B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'MinashiKingaku2B' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku2C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'MinashiKingaku2C' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku2X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'MinashiKingaku2X' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku2XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku3A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku3A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'MinashiKingaku3A' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku3B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'MinashiKingaku3B' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.MinashiKingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
