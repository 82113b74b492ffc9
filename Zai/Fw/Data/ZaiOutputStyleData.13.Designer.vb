Option Strict Off
Option Explicit On

Partial Public Class ZaiOutputStyleData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiOutputStyleRow
        Inherits Global.System.Data.DataRow
        
        Public Property TsukibetsuGraphColorZenki() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenkiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuGraphColorZenki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenkiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuGraphColorZenzenki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenzenkiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenzenkiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuGraphColorZenzenki() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenzenkiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuGraphColorZenzenki' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenzenkiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuGraphPatternToki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuGraphPatternToki() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuGraphPatternToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuGraphPatternZenki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenkiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenkiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuGraphPatternZenki() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenkiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuGraphPatternZenki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenkiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuGraphPatternZenzenki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenzenkiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenzenkiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuGraphPatternZenzenki() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenzenkiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuGraphPatternZenzenki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenzenkiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuKeishikiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuKeishikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuKeishikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuKeishikiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.TsukibetsuKeishikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuKeishikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuKeishikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuShukeiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuShukeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuShukeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuShukeiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.TsukibetsuShukeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuShukeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuShukeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.TsukibetsuTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuTanniKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuKessanShiwakeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuUriagedakaOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriagedakaOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriagedakaOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuUriagedakaOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriagedakaOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuUriagedakaOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriagedakaOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuUriageGenkaOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriageGenkaOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriageGenkaOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuUriageGenkaOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriageGenkaOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuUriageGenkaOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriageGenkaOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuUriageRiekiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriageRiekiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriageRiekiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuUriageRiekiOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriageRiekiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuUriageRiekiOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriageRiekiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuHankanhiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuHankanhiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuHankanhiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuHankanhiOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuHankanhiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuHankanhiOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuHankanhiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuEigyoRiekiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuEigyoRiekiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuEigyoRiekiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuEigyoRiekiOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuEigyoRiekiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuEigyoRiekiOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuEigyoRiekiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuKeieiRiekiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuKeieiRiekiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuKeieiRiekiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuKeieiRiekiOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuKeieiRiekiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuKeieiRiekiOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuKeieiRiekiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuShiiredakaOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuShiiredakaOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuShiiredakaOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuShiiredakaOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuShiiredakaOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuShiiredakaOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuShiiredakaOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuSeizoGenkaOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuSeizoGenkaOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuSeizoGenkaOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuSeizoGenkaOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuSeizoGenkaOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuSeizoGenkaOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuSeizoGenkaOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuJinkenhiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuJinkenhiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuJinkenhiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuJinkenhiOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuJinkenhiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuJinkenhiOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuJinkenhiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuSettaiKosaihiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuSettaiKosaihiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuSettaiKosaihiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuSettaiKosaihiOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.TsukibetsuSettaiKosaihiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuSettaiKosaihiOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuSettaiKosaihiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbGokiGraphOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbGokiGraphOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbGokiGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbGokiGraphOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbGokiGraphOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbGokiGraphOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbGokiGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiZenkiOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiZenkiOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiZenkiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiZenkiOutput() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiZenkiOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiZenkiOutput' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiZenkiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBarGraphColorJunUriagedaka() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorJunUriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorJunUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
