Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShZeigakuOutput2After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2After201910Row
        Inherits Global.System.Data.DataRow
        
        Public Property Uriage1F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage1F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriWariai1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriWariai1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'UriWariai1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage2X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage2X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage2X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage2D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage2D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage2D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage2E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage2E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage2E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage2F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage2F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage2F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriWariai2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriWariai2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'UriWariai2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage3X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage3X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage3X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage3D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage3D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage3D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage3E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage3E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage3E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage3F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage3F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage3F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriWariai3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriWariai3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'UriWariai3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage4X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage4X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage4X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage4D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage4D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage4D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage4E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage4E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage4E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage4F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage4F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage4F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriWariai4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriWariai4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'UriWariai4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage5X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage5X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage5X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage5D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage5D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage5D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage5E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage5E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage5E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage5F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage5F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage5F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage5FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriWariai5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriWariai5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'UriWariai5' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage6X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage6X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage6X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6XColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
