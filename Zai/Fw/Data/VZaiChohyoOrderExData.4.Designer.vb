Option Strict Off
Option Explicit On

Partial Public Class VZaiChohyoOrderExData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiChohyoOrderExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuSeikyuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuGokeiTenkiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuGokeiTenkiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuGokeiTenkiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuGokeiTenkiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.KamokuGokeiTenkiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuGokeiTenkiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuGokeiTenkiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.KamokuHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuHojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuSpaceHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuSpaceHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuSpaceHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuSpaceHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.KamokuSpaceHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuSpaceHojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuSpaceHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuHojoNameTenkiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuHojoNameTenkiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuHojoNameTenkiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuHojoNameTenkiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.KamokuHojoNameTenkiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuHojoNameTenkiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuHojoNameTenkiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuGuideDispKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuGuideDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuGuideDispKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KamokuGuideDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuGuideDispKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuShuyoChangeKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KamokuShuyoChangeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuShuyoChangeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuShuyoChangeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.KamokuShuyoChangeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KamokuShuyoChangeKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KamokuShuyoChangeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiShiyoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.GokeiShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiCode() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.GokeiCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiCodeChar() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiCodeChar() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.GokeiCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiName() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.GokeiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.GokeiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiYosoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiYosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiYosoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.GokeiYosoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiYosoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiYosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiKariKashiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiKariKashiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.GokeiKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiKariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiBSPLKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiBSPLKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiBSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiBSPLKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.GokeiBSPLKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiBSPLKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiBSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiHyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiHyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiHyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiHyoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.GokeiHyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiHyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiHyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiGyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiGyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiGyoKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.GokeiGyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiGyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiLevelKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiLevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiLevelKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.GokeiLevelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiLevelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiSeifuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiSeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiSeifuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.GokeiSeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiSeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiShukeisakiNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.GokeiShukeisakiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiShukeisakiNaibuID' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.GokeiBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GokeiBumonShiyoKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiProjectShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GokeiProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GokeiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
