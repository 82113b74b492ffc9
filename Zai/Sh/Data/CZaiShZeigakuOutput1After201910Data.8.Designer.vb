Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput1After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput1After201910Row
        Inherits Global.System.Data.DataRow
        
        Public Property KingakuX5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX5' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuX5_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuX5_1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX5_1' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuX5_2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuX5_2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX5_2' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX5_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuX6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuX6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX6' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuX7() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuX7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX7' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuX8() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuX8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX8' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuX9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuX9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuX9' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuX9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD1_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD1_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD1_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD1_1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD1_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD1_1' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD1_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD3' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD4' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD5' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD5_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD5_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD5_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD5_1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD5_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD5_1' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD5_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD6' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD7() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD7' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD8() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD8' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuD9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuD9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuD9' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuD9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuE1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE1_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuE1_1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE1_1' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE1_2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuE1_2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE1_2' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE1_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuE2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE3Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
