Partial Public Class ZaiKazeiKbnSetteiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKazeiKbnSetteiRow
        Inherits Global.System.Data.DataRow
        
        
        Public Property KashiKazeiKbn37() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn37Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn37' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn37Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn40() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn40Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn40Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn40() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn40Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn40' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn40Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn41() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn41Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn41Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn41() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn41Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn41' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn41Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn42() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn42Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn42Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn42() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn42Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn42' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn42Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn43() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn43Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn43Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn43() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn43Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn43' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn43Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn44() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn44Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn44Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn44() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn44Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn44' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn44Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn45() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn45Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn45Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn45() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn45Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn45' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn45Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn46() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn46Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn46Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn46() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn46Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn46' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn46Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn47() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn47Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn47Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn47() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn47Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn47' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn47Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn50() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn50Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn50() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn50' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn51() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn51Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn51Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn51() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn51Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn51' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn51Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn52() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn52Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn52Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn52() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn52Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn52' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn52Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn53() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn53Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn53Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn53() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn53Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn53' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn53Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn54() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn54Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn54Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn54() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn54Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn54' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn54Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn55() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn55Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn55Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn55() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn55Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn55' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn55Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn56() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn56Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn56Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn56() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn56Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn56' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn56Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn57() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn57Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn57Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn57() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn57Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn57' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn57Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn60() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn60Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn60Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn60() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn60Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn60' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn60Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn61() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn61Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn61Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn61() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn61Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn61' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn61Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn62() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn62Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn62Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn62() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn62Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn62' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn62Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn63() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn63Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn63Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn63() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn63Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn63' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn63Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn64() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn64Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn64Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn64() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn64Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiKazeiKbn64' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn64Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn65() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn65Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiKazeiKbn65Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
