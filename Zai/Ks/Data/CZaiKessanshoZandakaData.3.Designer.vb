Option Strict Off
Option Explicit On

Partial Public Class CZaiKessanshoZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKessanshoZandakaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.OutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutputKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.OutputKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'OutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiyoKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ShiyoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCode() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.CodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.CodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Code() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKessanshoZandaka.CodeColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.CodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.CodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.CodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CodeChar() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.CodeCharColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'CodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.CodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NName() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.NameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.NameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.NameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.NameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.HyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyojiName() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.HyojiNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'HyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFurigana() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.FuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.FuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Furigana() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.FuriganaColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'Furigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.FuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKubunHenkoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.KubunHenkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KubunHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KubunHenkoKbn() As Boolean
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKessanshoZandaka.KubunHenkoKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'KubunHenkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KubunHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.YosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosoKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.YosoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'YosoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.KariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKashiKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.KariKashiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'KariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBSPLKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.BSPLKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BSPLKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.BSPLKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'BSPLKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.TotalHyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TotalHyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalHyoKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.TotalHyoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'TotalHyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TotalHyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalGyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.TotalGyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TotalGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalGyoKbn() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKessanshoZandaka.TotalGyoKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'TotalGyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TotalGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalLevelKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.TotalLevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TotalLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalLevelKbn() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKessanshoZandaka.TotalLevelKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'TotalLevelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TotalLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.TotalSeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalSeifuKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.TotalSeifuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'TotalSeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeisakiNaibuID() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKessanshoZandaka.ShukeisakiNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ShukeisakiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.KazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbn() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKessanshoZandaka.KazeiKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'KazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirituKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZeirituKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ZeirituKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeirituKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ZeirituKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ZeirituKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ZeirituKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuHenkoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZeiritsuHenkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ZeiritsuHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuHenkoKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ZeiritsuHenkoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ZeiritsuHenkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ZeiritsuHenkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.InputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.InputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.InputKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'InputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.InputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.SeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.SeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeikyuKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.SeikyuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'SeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.SeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiTenkiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.GokeiTenkiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.GokeiTenkiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiTenkiKbn() As Boolean
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKessanshoZandaka.GokeiTenkiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'GokeiTenkiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.GokeiTenkiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.HojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.HojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoShiyoKbn() As Boolean
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKessanshoZandaka.HojoShiyoKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'HojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.HojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
