Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class VZaiChohyoOrderExData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiChohyoOrderExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.NameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.NameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.NameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'NameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.NameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiNameH() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNameHColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiNameH() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNameHColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'ShiteiNameH' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiHyojiNameH() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameHColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiHyojiNameH() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameHColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'ShiteiHyojiNameH' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiNameP() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNamePColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiNameP() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNamePColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'ShiteiNameP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiHyojiNameP() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNamePColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiHyojiNameP() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNamePColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'ShiteiHyojiNameP' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiNameM() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNameMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiNameM() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNameMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'ShiteiNameM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiHyojiNameM() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiHyojiNameM() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'ShiteiHyojiNameM' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ShiteiHyojiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeifuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.SeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeifuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.SeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'SeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameKakkoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.NameKakkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.NameKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameKakkoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.NameKakkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'NameKakkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.NameKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuKakkoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KingakuKakkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KingakuKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuKakkoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KingakuKakkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KingakuKakkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KingakuKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasenKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KasenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasenKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.KasenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KasenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiHyogenKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.HasseiHyogenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.HasseiHyogenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiHyogenKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.HasseiHyogenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'HasseiHyogenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.HasseiHyogenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeroOutputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.ZeroOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ZeroOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeroOutputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.ZeroOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'ZeroOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.ZeroOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCodeOutputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.CodeOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.CodeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CodeOutputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.CodeOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'CodeOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.CodeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuOutputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.KingakuOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KingakuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableV_ZaiChohyoOrderEx.KingakuOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'KingakuOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.KingakuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaichiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.HaichiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.HaichiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaichiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.HaichiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'HaichiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.HaichiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokushuLineKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.TokushuLineKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.TokushuLineKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokushuLineKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.TokushuLineKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'TokushuLineKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.TokushuLineKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTitleNumberingKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.TitleNumberingKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.TitleNumberingKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TitleNumberingKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.TitleNumberingKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'TitleNumberingKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.TitleNumberingKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameOutPutPos() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.NameOutPutPosColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.NameOutPutPosColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameOutPutPos() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.NameOutPutPosColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'NameOutPutPos' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.NameOutPutPosColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.GyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.GyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'GyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKamokuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.InyoKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.InyoKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKamokuKbn() As String
            Get
                Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.InyoKamokuKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.InyoKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKamokuNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.InyoKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.InyoKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKamokuNaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableV_ZaiChohyoOrderEx.InyoKamokuNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.InyoKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUchiwakeHyodai() As Object
            Get
                Return Me(Me.tableV_ZaiChohyoOrderEx.UchiwakeHyodaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.UchiwakeHyodaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UchiwakeHyodai() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableV_ZaiChohyoOrderEx.UchiwakeHyodaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiChohyoOrderEx' にある列 'UchiwakeHyodai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiChohyoOrderEx.UchiwakeHyodaiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
