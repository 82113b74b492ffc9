Option Strict Off
Option Explicit On

Partial Public Class ZaiKazeiKbnSetteiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKazeiKbnSetteiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KariKazeiKbn53() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn53Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn53' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn53Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn54() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn54Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn54Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn54() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn54Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn54' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn54Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn55() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn55Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn55Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn55() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn55Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn55' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn55Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn56() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn56Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn56Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn56() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn56Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn56' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn56Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn57() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn57Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn57Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn57() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn57Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn57' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn57Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn60() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn60Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn60Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn60() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn60Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn60' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn60Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn61() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn61Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn61Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn61() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn61Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn61' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn61Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn62() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn62Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn62Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn62() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn62Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn62' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn62Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn63() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn63Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn63Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn63() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn63Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn63' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn63Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn64() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn64Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn64Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn64() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn64Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn64' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn64Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn65() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn65Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn65Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn65() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn65Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn65' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn65Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn66() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn66Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn66Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn66() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn66Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn66' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn66Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn67() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn67Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn67Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn67() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn67Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn67' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn67Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn70() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn70Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn70Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn70() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn70' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn70Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn72() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn72Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn72Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn72() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn72Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn72' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn72Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn74() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn74Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn74Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn74() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn74Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn74' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn74Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn75() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn75Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn75Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn75() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn75Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn75' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn75Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn76() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn76Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn76Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn76() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn76Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn76' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn76Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn80() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn80Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn80() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn81() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn81Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn81Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn81() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn81Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn81' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn81Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn82() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn82Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn82Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn82() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn82Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn82' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn82Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn99() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn99Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn99Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn99() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn99Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn99' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn99Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn0() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn0Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn0Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
