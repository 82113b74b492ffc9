Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShZeigakuOutput2After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2After201910Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4EColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NShohizei4E」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Shohizei4E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei4E' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4FColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NShohizei4F」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Shohizei4F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei4F' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5XColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NShohizei5X」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Shohizei5X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei5X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5DColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NShohizei5D」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Shohizei5D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei5D' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5EColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NShohizei5E」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Shohizei5E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei5E' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5FColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NShohizei5F」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Shohizei5F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei5F' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei5FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6XColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NShohizei6X」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Shohizei6X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei6X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6DColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NShohizei6D」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Shohizei6D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei6D' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6EColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NShohizei6E」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Shohizei6E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei6E' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6FColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NShohizei6F」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Shohizei6F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei6F' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei6FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.HyojiKbnColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.HyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NHyojiKbn」による列にアクセスする場合
        '''</summary>
        Public Overloads Property HyojiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2After201910.HyojiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'HyojiKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.HyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLineCount() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.LineCountColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.LineCountColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NLineCount」による列にアクセスする場合
        '''</summary>
        Public Overloads Property LineCount() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2After201910.LineCountColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'LineCount' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.LineCountColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokurei() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.TokureiColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.TokureiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NTokurei」による列にアクセスする場合
        '''</summary>
        Public Overloads Property Tokurei() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.TokureiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Tokurei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.TokureiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1XColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NMinashiKingaku1X」による列にアクセスする場合
        '''</summary>
        Public Overloads Property MinashiKingaku1X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku1X' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1DColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NMinashiKingaku1D」による列にアクセスする場合
        '''</summary>
        Public Overloads Property MinashiKingaku1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku1D' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1EColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NMinashiKingaku1E」による列にアクセスする場合
        '''</summary>
        Public Overloads Property MinashiKingaku1E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku1E' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku1F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1FColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NMinashiKingaku1F」による列にアクセスする場合
        '''</summary>
        Public Overloads Property MinashiKingaku1F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku1F' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2XColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NMinashiKingaku2X」による列にアクセスする場合
        '''</summary>
        Public Overloads Property MinashiKingaku2X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku2X' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2DColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NMinashiKingaku2D」による列にアクセスする場合
        '''</summary>
        Public Overloads Property MinashiKingaku2D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku2D' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2EColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NMinashiKingaku2E」による列にアクセスする場合
        '''</summary>
        Public Overloads Property MinashiKingaku2E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku2E' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku2F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2FColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NMinashiKingaku2F」による列にアクセスする場合
        '''</summary>
        Public Overloads Property MinashiKingaku2F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku2F' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku3X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3XColumn.ColumnName)
            End Get
            
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「NMinashiKingaku3X」による列にアクセスする場合
        '''</summary>
        Public Overloads Property MinashiKingaku3X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku3X' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3XColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
