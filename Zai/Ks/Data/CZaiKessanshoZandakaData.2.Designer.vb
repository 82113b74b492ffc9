Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiKessanshoZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKessanshoZandakaRow
        Inherits Global.System.Data.DataRow
        
        Public Property NameKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.NameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'NameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.NameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiNameH() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNameHColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiNameH() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNameHColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ShiteiNameH' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiHyojiNameH() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNameHColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiHyojiNameH() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNameHColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ShiteiHyojiNameH' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNameHColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiNameP() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNamePColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiNameP() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNamePColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ShiteiNameP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiHyojiNameP() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNamePColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiHyojiNameP() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNamePColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ShiteiHyojiNameP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNamePColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiNameM() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNameMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiNameM() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNameMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ShiteiNameM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiHyojiNameM() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNameMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiHyojiNameM() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNameMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ShiteiHyojiNameM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ShiteiHyojiNameMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.SeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeifuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.SeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'SeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameKakkoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.NameKakkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.NameKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameKakkoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.NameKakkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'NameKakkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.NameKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuKakkoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.KingakuKakkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KingakuKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuKakkoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.KingakuKakkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'KingakuKakkoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KingakuKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasenKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasenKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'KasenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiHyogenKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.HasseiHyogenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.HasseiHyogenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiHyogenKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.HasseiHyogenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'HasseiHyogenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.HasseiHyogenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeroOutputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZeroOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ZeroOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeroOutputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ZeroOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ZeroOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.ZeroOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCodeOutputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.CodeOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.CodeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CodeOutputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.CodeOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'CodeOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.CodeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuOutputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.KingakuOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KingakuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiKessanshoZandaka.KingakuOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'KingakuOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.KingakuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaichiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.HaichiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.HaichiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaichiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.HaichiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'HaichiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.HaichiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokushuLineKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.TokushuLineKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TokushuLineKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokushuLineKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKessanshoZandaka.TokushuLineKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'TokushuLineKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TokushuLineKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTitleNumberingKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.TitleNumberingKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TitleNumberingKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TitleNumberingKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKessanshoZandaka.TitleNumberingKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'TitleNumberingKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.TitleNumberingKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNameOutPutPos() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.NameOutPutPosColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.NameOutPutPosColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NameOutPutPos() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKessanshoZandaka.NameOutPutPosColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'NameOutPutPos' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.NameOutPutPosColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.GyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.GyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'GyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.InyoKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.InyoKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKamokuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.InyoKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'InyoKamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.InyoKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.InyoKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.InyoKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKamokuNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKessanshoZandaka.InyoKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'InyoKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.InyoKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUchiwakeHyodai() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.UchiwakeHyodaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.UchiwakeHyodaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UchiwakeHyodai() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.UchiwakeHyodaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'UchiwakeHyodai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanshoZandaka.UchiwakeHyodaiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
