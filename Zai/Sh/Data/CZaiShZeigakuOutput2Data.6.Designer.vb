Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShZeigakuOutput2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2Row
        Inherits Global.System.Data.DataRow
        
        Public Property Shohizei4D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei4D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei5A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei5B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei5B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei5C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei5C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei5D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei5D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei6B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei6C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Shohizei6D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.Shohizei6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.HyojiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.HyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyojiKbn() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2.HyojiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'HyojiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.HyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLineCount() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.LineCountColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.LineCountColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LineCount() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2.LineCountColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'LineCount' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.LineCountColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokurei() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.TokureiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.TokureiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tokurei() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2.TokureiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Tokurei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.TokureiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku1A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku1B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku1C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku1D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku2A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku2B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku2B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku2C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku2C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku2D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku2D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku3A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku3A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku3B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku3B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku3C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKingaku3C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'MinashiKingaku3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2.MinashiKingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
