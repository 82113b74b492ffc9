Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class CZaiShZeigakuOutput1Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuA8() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuA8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuA9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuA9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuA9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuA9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB1_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB1_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB1_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB1_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB1_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB1_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB1_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB5_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB5_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB5_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB5_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB5_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB5_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB5_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB7() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB8() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuB9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuB9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuB9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuB9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuC1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuC1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuC1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuC1_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuC1_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuC1_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuC1_2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuC1_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuC1_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC1_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuC2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuC2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuC2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuC3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuC3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuC3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuC4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuC4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuC4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuC5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuC5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuC5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuC5_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuC5_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuC5_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuC5_2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuC5_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuC5_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC5_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuC6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuC6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'KingakuC6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.KingakuC6Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
