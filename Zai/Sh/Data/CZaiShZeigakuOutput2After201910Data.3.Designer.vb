Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput2After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2After201910Row
        Inherits Global.System.Data.DataRow
        
        Public Property KazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'KazeiKbnName' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanEra() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanEra() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'FromKazeiKikanEra' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanYY() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'FromKazeiKikanYY' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanMM() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'FromKazeiKikanMM' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanDD() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'FromKazeiKikanDD' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanEra() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanEra() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'ToKazeiKikanEra' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanYY() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'ToKazeiKikanYY' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanMM() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'ToKazeiKikanMM' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanDD() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'ToKazeiKikanDD' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'JigyoName1' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'JigyoName2' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'JigyoName3' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName4() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'JigyoName4' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName5() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'JigyoName5' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoName6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoName6() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'JigyoName6' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageGokeiX() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiXColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiXColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageGokeiX() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiXColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'UriageGokeiX' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiXColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageGokeiD() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageGokeiD() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'UriageGokeiD' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageGokeiE() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiEColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiEColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageGokeiE() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiEColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'UriageGokeiE' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiEColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageGokeiF() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageGokeiF() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'UriageGokeiF' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage1X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1D() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage1D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1E() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage1E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'Uriage1E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage1F() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1FColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
