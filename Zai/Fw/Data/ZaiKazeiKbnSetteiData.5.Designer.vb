Option Strict Off
Option Explicit On

Partial Public Class ZaiKazeiKbnSetteiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKazeiKbnSetteiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KashiKazeiKbn0() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn0Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn0' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn0Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn10() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn10() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn10' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn11() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn11() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn11' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn12() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn12() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn12' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn13() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn13() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn13' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn14() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn14() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn14' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn15() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn15() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn15' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn16() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn16() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn16' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn20() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn20() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn20' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn21() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn21() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn21' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn22() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn22() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn22' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn23() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn23() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn23' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn24() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn24() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn24' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn25() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn25() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn25' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn26() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn26() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn26' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn30() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn30Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn30() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn30Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn30' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn31() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn31() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn31Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn31' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn32() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn32Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn32Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn32() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn32Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn32' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn32Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn33() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn33Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn33Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn33() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn33Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn33' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn33Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn34() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn34Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn34Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn34() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn34Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn34' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn34Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn35() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn35Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn35Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn35() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn35Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn35' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn35Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn36() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn36Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn36Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn36() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn36Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn36' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn36Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn37() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn37Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn37Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
