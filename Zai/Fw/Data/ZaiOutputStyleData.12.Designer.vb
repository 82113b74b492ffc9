Option Strict Off
Option Explicit On

Partial Public Class ZaiOutputStyleData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiOutputStyleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbGyosekiGraphOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbGyosekiGraphOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbGyosekiGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbGyosekiGraphOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbGyosekiGraphOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbGyosekiGraphOutputKbn' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbGyosekiGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyosekiYosokuchiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GyosekiYosokuchiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GyosekiYosokuchiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyosekiYosokuchiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GyosekiYosokuchiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GyosekiYosokuchiKbn' の値は DBNull です"& _ 
                            "。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GyosekiYosokuchiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyosekiTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GyosekiTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GyosekiTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyosekiTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GyosekiTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GyosekiTanniKbn' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GyosekiTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyosekiKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GyosekiKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GyosekiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyosekiKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.GyosekiKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GyosekiKessanShiwakeKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GyosekiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbBSPLKoseiGraphOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbBSPLKoseiGraphOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbBSPLKoseiGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbBSPLKoseiGraphOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbBSPLKoseiGraphOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbBSPLKoseiGraphOutputKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbBSPLKoseiGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBSPLKoseiTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.BSPLKoseiTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BSPLKoseiTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BSPLKoseiTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.BSPLKoseiTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'BSPLKoseiTanniKbn' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BSPLKoseiTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBSPLKoseiKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.BSPLKoseiKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BSPLKoseiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BSPLKoseiKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.BSPLKoseiKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'BSPLKoseiKessanShiwakeKbn' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BSPLKoseiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbSankiBSGraphOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbSankiBSGraphOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbSankiBSGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbSankiBSGraphOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbSankiBSGraphOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbSankiBSGraphOutputKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbSankiBSGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiBSKoseizuZenkiOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuZenkiOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuZenkiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiBSKoseizuZenkiOutput() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuZenkiOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiBSKoseizuZenkiOutput' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuZenkiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiBSKoseizuTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiBSKoseizuTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiBSKoseizuTanniKbn' の値は DBNull"& _ 
                            " です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiBSKoseizuKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiBSKoseizuKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiBSKoseizuKessanShiwakeKbn' の値"& _ 
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbSankiPLGraphOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbSankiPLGraphOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbSankiPLGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbSankiPLGraphOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbSankiPLGraphOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbSankiPLGraphOutputKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbSankiPLGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiPLKoseizuZenkiOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuZenkiOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuZenkiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiPLKoseizuZenkiOutput() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuZenkiOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiPLKoseizuZenkiOutput' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuZenkiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiPLKoseizuTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiPLKoseizuTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiPLKoseizuTanniKbn' の値は DBNull"& _ 
                            " です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankiPLKoseizuKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SankiPLKoseizuKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'SankiPLKoseizuKessanShiwakeKbn' の値"& _ 
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbZchartGraphOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbZchartGraphOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbZchartGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbZchartGraphOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbZchartGraphOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbZchartGraphOutputKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbZchartGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZchartYosokuchiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.ZchartYosokuchiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ZchartYosokuchiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZchartYosokuchiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.ZchartYosokuchiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'ZchartYosokuchiKbn' の値は DBNull です"& _ 
                            "。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ZchartYosokuchiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZchartTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.ZchartTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ZchartTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZchartTanniKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.ZchartTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'ZchartTanniKbn' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ZchartTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZchartKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.ZchartKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ZchartKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZchartKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.ZchartKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'ZchartKessanShiwakeKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ZchartKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbTsukibetsuGraphOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbTsukibetsuGraphOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbTsukibetsuGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbTsukibetsuGraphOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbTsukibetsuGraphOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbTsukibetsuGraphOutputKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbTsukibetsuGraphOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuGraphColorToki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukibetsuGraphColorToki() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'TsukibetsuGraphColorToki' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukibetsuGraphColorZenki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenkiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenkiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
