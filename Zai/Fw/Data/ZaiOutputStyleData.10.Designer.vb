Partial Public Class ZaiOutputStyleData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiOutputStyleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKb5kiGenkaiKessanShiwakeKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [Kb5kiGenkaiKessanShiwakeKbn]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'Kb5kiGenkaiKessanShiwakeKbn' の値は DBNull"& _ 
                            " です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKbYoyaku5kiOutputKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KbYoyaku5kiOutputKbn]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbYoyaku5kiOutputKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKbYoyaku5kiZennnenOutput]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiZennnenOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiZennnenOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KbYoyaku5kiZennnenOutput]() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiZennnenOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbYoyaku5kiZennnenOutput' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiZennnenOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKbYoyaku5kiSuseiKijunNen]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiSuseiKijunNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiSuseiKijunNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KbYoyaku5kiSuseiKijunNen]() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiSuseiKijunNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbYoyaku5kiSuseiKijunNen' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiSuseiKijunNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKbYoyaku5kiKessanShiwakeKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KbYoyaku5kiKessanShiwakeKbn]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbYoyaku5kiKessanShiwakeKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKbRengetsuSonnekiOutputKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KbRengetsuSonnekiOutputKbn]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbRengetsuSonnekiOutputKbn' の値は DBNull"& _ 
                            " です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKbRengetsuSonnekiEigyoOutput]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiEigyoOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiEigyoOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KbRengetsuSonnekiEigyoOutput]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiEigyoOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbRengetsuSonnekiEigyoOutput' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiEigyoOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKbRengetsuSonnekiSeizoOutput]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiSeizoOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiSeizoOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KbRengetsuSonnekiSeizoOutput]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiSeizoOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbRengetsuSonnekiSeizoOutput' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiSeizoOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKbRengetsuSonnekiKingakuShurui]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKingakuShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKingakuShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KbRengetsuSonnekiKingakuShurui]() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKingakuShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbRengetsuSonnekiKingakuShurui' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKingakuShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKbRengetsuSonnekiKessanShiwakeKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KbRengetsuSonnekiKessanShiwakeKbn]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbRengetsuSonnekiKessanShiwakeKbn' の値"& _ 
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NRengetsuBSPrintYoyakuKessanShiwakeKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [RengetsuBSPrintYoyakuKessanShiwakeKbn]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'RengetsuBSPrintYoyakuKessanShiwakeKbn' の"& _ 
                            "値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NRengetsuBSPrintYoyakuTanniKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [RengetsuBSPrintYoyakuTanniKbn]() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'RengetsuBSPrintYoyakuTanniKbn' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NRengetsuPLPrintYoyakuKessanShiwakeKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [RengetsuPLPrintYoyakuKessanShiwakeKbn]() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'RengetsuPLPrintYoyakuKessanShiwakeKbn' の"& _ 
                            "値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NRengetsuPLPrintYoyakuTanniKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [RengetsuPLPrintYoyakuTanniKbn]() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'RengetsuPLPrintYoyakuTanniKbn' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NRengetsuPLSeizoGenkaKoseihiBunbo]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.RengetsuPLSeizoGenkaKoseihiBunboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuPLSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [RengetsuPLSeizoGenkaKoseihiBunbo]() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.RengetsuPLSeizoGenkaKoseihiBunboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'RengetsuPLSeizoGenkaKoseihiBunbo' の値"& _ 
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuPLSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NRengetsuPLKessanKingakuOutput]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.RengetsuPLKessanKingakuOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuPLKessanKingakuOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [RengetsuPLKessanKingakuOutput]() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.RengetsuPLKessanKingakuOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'RengetsuPLKessanKingakuOutput' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RengetsuPLKessanKingakuOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NYosanKanriHyoPaperKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoPaperKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoPaperKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [YosanKanriHyoPaperKbn]() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoPaperKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'YosanKanriHyoPaperKbn' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoPaperKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NYosanKanriHyoSonnekiOutput]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoSonnekiOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoSonnekiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [YosanKanriHyoSonnekiOutput]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoSonnekiOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'YosanKanriHyoSonnekiOutput' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoSonnekiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NYosanKanriHyoSeizoOutput]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoSeizoOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoSeizoOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [YosanKanriHyoSeizoOutput]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoSeizoOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'YosanKanriHyoSeizoOutput' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoSeizoOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NYosanKanriHyoKessanShiwakeKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [YosanKanriHyoKessanShiwakeKbn]() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'YosanKanriHyoKessanShiwakeKbn' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NYosanKanriHyoTanniKbn]() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
