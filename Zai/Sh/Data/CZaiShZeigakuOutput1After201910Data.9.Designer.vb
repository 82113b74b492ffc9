Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput1After201910Data
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiShZeigakuOutput1After201910Row
        Inherits Global.System.Data.DataRow

        Public Property KingakuE3() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE3' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE4Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuE4() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE4' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuE5() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE5' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE5_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5_1Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuE5_1() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE5_1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5_1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE5_2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5_2Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuE5_2() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE5_2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE5_2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE6Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuE6() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE6' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE7() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE7Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuE7() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE7' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE8() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE8Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuE8() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE8' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE8Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuE9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE9Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuE9() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuE9' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuE9Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF1() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF1_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1_1Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF1_1() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF1_1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1_1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF1_2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1_2Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF1_2() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF1_2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF1_2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF2Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF2() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF3Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF3() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF3' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF4Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF4() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF4' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF5() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF5' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF5_1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5_1Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF5_1() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF5_1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5_1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF5_2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5_2Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF5_2() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF5_2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF5_2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF6Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF6() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF6' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF7() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF7Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF7() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF7' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF8() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF8Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF8() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF8' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF8Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF9Column.ColumnName) = value
            End Set
        End Property

        Public Property KingakuF9() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF9' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF9Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuF10() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF10Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
