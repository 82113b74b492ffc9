Partial Public Class ZaiKazeiKbnSetteiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKazeiKbnSetteiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KashiKazeiKbn65 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn65Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn65' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn65Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn66 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn66Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn66Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn66 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn66Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn66' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn66Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn67 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn67Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn67Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn67 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn67Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn67' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn67Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn70 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn70Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn70Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn70 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn70' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn70Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn72 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn72Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn72Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn72 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn72Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn72' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn72Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn74 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn74Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn74Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn74 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn74Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn74' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn74Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn75 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn75Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn75Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn75 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn75Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn75' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn75Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn76 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn76Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn76Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn76 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn76Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn76' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn76Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn80 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn80Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn80 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn81 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn81Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn81Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn81 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn81Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn81' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn81Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn82 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn82Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn82Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn82 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn82Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn82' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn82Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn99 As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn99Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn99Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn99 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn99Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn99' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn99Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiKazeiKbnSettei.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiKazeiKbnSettei.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariDefaultKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariDefaultKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariDefaultKazeiKbnNull()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariDefaultKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiDefaultKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KashiDefaultKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiDefaultKazeiKbnNull()
            Me(Me.tableM_ZaiKazeiKbnSettei.KashiDefaultKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn0Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn0Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn0Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn0Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn10Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn10Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn11Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn11Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn12Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn12Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn13Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn13Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn14Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn14Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn14Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn15Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn15Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn15Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn16Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn16Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn16Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn20Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn20Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn20Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn20Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn21Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn21Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn21Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn21Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn22Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn22Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbn22Null()
            Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn22Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbn23Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn23Column.ColumnName)
        End Function
        
    End Class
    
End Class
