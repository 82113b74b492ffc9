Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShZeigakuOutput2After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2After201910Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage6D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Uriage6D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage6D' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage6E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Uriage6E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage6E' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage6F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Uriage6F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage6F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage6FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriWariai6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai6Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property UriWariai6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'UriWariai6' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriWariai6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiX() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiXColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiXColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property ShohizeiGokeiX() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiXColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'ShohizeiGokeiX' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiXColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiD() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property ShohizeiGokeiD() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'ShohizeiGokeiD' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiE() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiEColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiEColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property ShohizeiGokeiE() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiEColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'ShohizeiGokeiE' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiEColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiF() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiFColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property ShohizeiGokeiF() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'ShohizeiGokeiF' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ShohizeiGokeiFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei1X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei1X' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei1D' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei1E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei1E' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei1F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei1F' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei2X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei2X' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei2D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei2D' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei2E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei2E' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei2F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei2F' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei3X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei3X' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei3D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei3D' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei3E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei3E' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei3F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei3F' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei4X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei4X' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        ''' NULL置き換え項目
        ''' ADOデータシンク置き換え項目
        ''' ADODB.Fieldsコレクション項目
        '''</summary>
        Public Property Shohizei4D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Shohizei4D' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Shohizei4DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
