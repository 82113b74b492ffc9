Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiNikkiChoRenzokuSearchPatternData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiNikkiChoRenzokuSearchPatternRow
        Inherits Global.System.Data.DataRow
        
        Public Property BumonNaibuIDTo() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonNaibuIDToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'BumonNaibuIDTo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputKariKashiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'InputKariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputMatchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputMatchKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'InputMatchKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'InputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.InputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuKariKashiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ZeiritsuKariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuMatchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuMatchKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ZeiritsuMatchKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKariKashiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KazeiKariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiMatchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiMatchKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KazeiMatchKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbnFrom() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKbnFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKbnFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbnFrom() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKbnFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KazeiKbnFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKbnFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbnTo() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKbnToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKbnToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbnTo() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKbnToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KazeiKbnTo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KazeiKbnToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeikyuKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeikyuKariKashiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'SeikyuKariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeikyuMatchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeikyuMatchKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'SeikyuMatchKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeikyuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeikyuKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'SeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiSanmanKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeikomiSanmanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeikomiSanmanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiSanmanKbn() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeikomiSanmanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ZeikomiSanmanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ZeikomiSanmanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KakuninMarkNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KakuninMarkNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.FusenColorKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.FusenColorKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'FusenColorKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenText() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.FusenTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenText() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.FusenTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'FusenText' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuTorihikiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.NaibuTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'NaibuTorihikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDeleteKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DeleteKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DeleteKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DeleteKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'DeleteKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSortNumberKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SortNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SortNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SortNumberKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SortNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'SortNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SortNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
