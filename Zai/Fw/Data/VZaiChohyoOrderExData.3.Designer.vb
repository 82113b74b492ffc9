Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class VZaiChohyoOrderExData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiChohyoOrderExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.OutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.OutputKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'OutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuShiyoKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuShiyoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCode() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.KamokuCodeColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCodeChar() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuCodeCharColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuHyojiName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuHyojiNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuFurigana() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuFurigana() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuFuriganaColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKubunHenkoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuKubunHenkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuKubunHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuKubunHenkoKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.KamokuKubunHenkoKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuKubunHenkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuKubunHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuYosoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuYosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuYosoKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuYosoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuYosoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKariKashiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuKariKashiKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuKariKashiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuKariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuBSPLKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuBSPLKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuBSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuBSPLKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuBSPLKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuBSPLKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuBSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTotalHyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalHyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalHyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTotalHyoKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalHyoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuTotalHyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalHyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTotalGyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalGyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTotalGyoKbn() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalGyoKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuTotalGyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTotalLevelKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalLevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTotalLevelKbn() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalLevelKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuTotalLevelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTotalSeifuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalSeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTotalSeifuKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalSeifuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuTotalSeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuTotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuShukeisakiNaibuID() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.KamokuShukeisakiNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuShukeisakiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.KamokuBumonShiyoKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuBumonShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuProjectShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuProjectShiyoKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.KamokuProjectShiyoKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuProjectShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKazeiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuKazeiKbn() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.KamokuKazeiKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuZeirituKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuZeirituKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuZeirituKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuZeirituKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuZeirituKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuZeirituKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuZeirituKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuZeiritsuHenkoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuZeiritsuHenkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuZeiritsuHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuZeiritsuHenkoKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuZeiritsuHenkoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuZeiritsuHenkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuZeiritsuHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuInputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuInputKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuInputKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
