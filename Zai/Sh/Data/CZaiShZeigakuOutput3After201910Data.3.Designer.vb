Partial Public Class CZaiShZeigakuOutput3After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput3After201910Row
        Inherits Global.System.Data.DataRow
        
        Public Property UriageGokeiC() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.UriageGokeiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'UriageGokeiC' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.UriageGokeiCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageGokeiX() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.UriageGokeiXColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.UriageGokeiXColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageGokeiX() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.UriageGokeiXColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'UriageGokeiX' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.UriageGokeiXColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage1A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage1B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage1C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage1X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage2A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage2A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage2A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage2B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage2B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage2B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage2C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage2C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage2C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage2X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage2X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage2X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage2XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage3A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage3A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage3A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage3B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage3B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage3C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage3C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage3X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage3X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage3X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage3XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage4A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage4A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage4A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage4B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage4B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage4B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage4C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage4C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage4C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage4X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage4X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage4X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage4XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage5A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage5A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage5A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage5B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage5B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage5B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage5C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage5C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage5C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage5X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage5X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage5X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage5XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage6A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage6A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
