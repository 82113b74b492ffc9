Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiOutputStyleData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiOutputStyleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanChukiNumberKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanChukiNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanChukiNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanChukiNumberKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KessanChukiNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanChukiNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanChukiNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKessanYoshiShuruiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.HikakuKessanYoshiShuruiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.HikakuKessanYoshiShuruiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKessanYoshiShuruiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.HikakuKessanYoshiShuruiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'HikakuKessanYoshiShuruiKbn' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.HikakuKessanYoshiShuruiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKessanTaishoNendo() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.HikakuKessanTaishoNendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.HikakuKessanTaishoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKessanTaishoNendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.HikakuKessanTaishoNendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'HikakuKessanTaishoNendo' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.HikakuKessanTaishoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbHyoshiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbHyoshiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbHyoshiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbHyoshiOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbHyoshiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbHyoshiOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbHyoshiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbHyoshiName() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbHyoshiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbHyoshiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbHyoshiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KbHyoshiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbHyoshiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbHyoshiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbHyoshiIchiranOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbHyoshiIchiranOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbHyoshiIchiranOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbHyoshiIchiranOutput() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbHyoshiIchiranOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbHyoshiIchiranOutput' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbHyoshiIchiranOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbEigyoShirabeOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbEigyoShirabeOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbEigyoShirabeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbEigyoShirabeOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbEigyoShirabeOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbEigyoShirabeOutputKbn' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbEigyoShirabeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbEigyoShirabeKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbEigyoShirabeKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbEigyoShirabeKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbEigyoShirabeKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbEigyoShirabeKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbEigyoShirabeKessanShiwakeKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbEigyoShirabeKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbKeieiShirabeOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbKeieiShirabeOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbKeieiShirabeOutputKbn' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbKeieiShirabeRiekiMokuhyoOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeRiekiMokuhyoOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeRiekiMokuhyoOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbKeieiShirabeRiekiMokuhyoOutput() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeRiekiMokuhyoOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbKeieiShirabeRiekiMokuhyoOutput' の値" & _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeRiekiMokuhyoOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbKeieiShirabeKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbKeieiShirabeKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbKeieiShirabeKessanShiwakeKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbShikinguri1OutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbShikinguri1OutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbShikinguri1OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbShikinguri1OutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbShikinguri1OutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbShikinguri1OutputKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbShikinguri1OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbShikinguri1KessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbShikinguri1KessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbShikinguri1KessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbShikinguri1KessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbShikinguri1KessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbShikinguri1KessanShiwakeKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbShikinguri1KessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbShikinguri2OutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbShikinguri2OutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbShikinguri2OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbShikinguri2OutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbShikinguri2OutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbShikinguri2OutputKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbShikinguri2OutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbShikinguri2KessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbShikinguri2KessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbShikinguri2KessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbShikinguri2KessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbShikinguri2KessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbShikinguri2KessanShiwakeKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbShikinguri2KessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbRengetsuGenkaiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbRengetsuGenkaiOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbRengetsuGenkaiOutputKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbRengetsuGenkaiHasseiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiHasseiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiHasseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbRengetsuGenkaiHasseiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiHasseiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbRengetsuGenkaiHasseiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiHasseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKbRengetsuGenkaiKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KbRengetsuGenkaiKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KbRengetsuGenkaiKessanShiwakeKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKb5kiGenkaiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kb5kiGenkaiOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'Kb5kiGenkaiOutputKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKb5kiGenkaiZennnenOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiZennnenOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiZennnenOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kb5kiGenkaiZennnenOutput() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiZennnenOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'Kb5kiGenkaiZennnenOutput' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiZennnenOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKb5kiGenkaiHasseiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiHasseiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiHasseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kb5kiGenkaiHasseiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiHasseiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'Kb5kiGenkaiHasseiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiHasseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
