Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShZeigakuOutput2Data
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiShZeigakuOutput2Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriWariai1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai1Column.ColumnName) = value
            End Set
        End Property

        Public Property UriWariai1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'UriWariai1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage2A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage2A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage2A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage2B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage2B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage2B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage2C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage2C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage2C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage2D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage2D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage2D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage2DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriWariai2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai2Column.ColumnName) = value
            End Set
        End Property

        Public Property UriWariai2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'UriWariai2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage3A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage3A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage3A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage3B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage3B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage3B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage3C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage3C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage3C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage3D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage3D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage3D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage3DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriWariai3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai3Column.ColumnName) = value
            End Set
        End Property

        Public Property UriWariai3() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'UriWariai3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage4A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage4A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage4A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage4B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage4B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage4B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage4C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage4C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage4C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage4D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage4D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage4D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage4DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriWariai4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai4Column.ColumnName) = value
            End Set
        End Property

        Public Property UriWariai4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'UriWariai4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage5A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage5A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage5A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage5B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage5B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage5B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage5C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage5C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage5C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage5D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage5D() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage5D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage5DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriWariai5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai5Column.ColumnName) = value
            End Set
        End Property

        Public Property UriWariai5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'UriWariai5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.UriWariai5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage6A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage6A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage6A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NUriage6B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Uriage6B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2' にある列 'Uriage6B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShZeigakuOutput2.Uriage6BColumn.ColumnName) = value
            End Set
        End Property
    End Class

End Class
