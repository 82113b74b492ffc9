Option Strict Off
Option Explicit On

Partial Public Class ZaiOutputStyleData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiOutputStyleRow
        Inherits Global.System.Data.DataRow
        
        Public Property YosanKanriHyoTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'YosanKanriHyoTanniKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBSZennnenOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBSZennnenOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBSZennnenOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBSZennnenOutput() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBSZennnenOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBSZennnenOutput' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBSZennnenOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBSSuseiKijunNen() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBSSuseiKijunNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBSSuseiKijunNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBSSuseiKijunNen() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBSSuseiKijunNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBSSuseiKijunNen' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBSSuseiKijunNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBSKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBSKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBSKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBSKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.GokiBSKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBSKessanShiwakeKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBSKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBSTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBSTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBSTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBSTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBSTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBSTanniKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBSTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiPLZennnenOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiPLZennnenOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiPLZennnenOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiPLZennnenOutput() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiPLZennnenOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiPLZennnenOutput' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiPLZennnenOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiPLSuseiKijunNen() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiPLSuseiKijunNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiPLSuseiKijunNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiPLSuseiKijunNen() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiPLSuseiKijunNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiPLSuseiKijunNen' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiPLSuseiKijunNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiPLKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiPLKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiPLKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiPLKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.GokiPLKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiPLKessanShiwakeKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiPLKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiPLTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiPLTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiPLTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiPLTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiPLTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiPLTanniKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiPLTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiPLZennnenOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiPLZennnenOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLZennnenOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiPLZennnenOutput() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.SankiPLZennnenOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiPLZennnenOutput' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLZennnenOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiPLHasseiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiPLHasseiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLHasseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiPLHasseiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.SankiPLHasseiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiPLHasseiKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLHasseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiPLSeizoGenkaKoseihiBunbo() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiPLSeizoGenkaKoseihiBunboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiPLSeizoGenkaKoseihiBunbo() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.SankiPLSeizoGenkaKoseihiBunboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiPLSeizoGenkaKoseihiBunbo' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiPLKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiPLKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiPLKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.SankiPLKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiPLKessanShiwakeKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiPLTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiPLTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiPLTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.SankiPLTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiPLTanniKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeieiShindanDaiBunnruiName() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KeieiShindanDaiBunnruiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KeieiShindanDaiBunnruiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeieiShindanDaiBunnruiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KeieiShindanDaiBunnruiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KeieiShindanDaiBunnruiName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KeieiShindanDaiBunnruiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeieiShindanShoBunnruiName() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KeieiShindanShoBunnruiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KeieiShindanShoBunnruiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeieiShindanShoBunnruiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KeieiShindanShoBunnruiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KeieiShindanShoBunnruiName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KeieiShindanShoBunnruiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeieiShindanKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KeieiShindanKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KeieiShindanKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeieiShindanKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KeieiShindanKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KeieiShindanKessanShiwakeKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KeieiShindanKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeieiShindanTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KeieiShindanTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KeieiShindanTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeieiShindanTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KeieiShindanTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KeieiShindanTanniKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KeieiShindanTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbBunkiGraphOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbBunkiGraphOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbBunkiGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbBunkiGraphOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbBunkiGraphOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbBunkiGraphOutputKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbBunkiGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkiZenkiOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.BunkiZenkiOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BunkiZenkiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkiZenkiOutput() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.BunkiZenkiOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'BunkiZenkiOutput' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BunkiZenkiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkiTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.BunkiTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BunkiTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkiTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.BunkiTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'BunkiTanniKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BunkiTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkiKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.BunkiKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BunkiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkiKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.BunkiKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'BunkiKessanShiwakeKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BunkiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
