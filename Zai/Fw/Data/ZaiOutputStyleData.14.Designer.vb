Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiOutputStyleData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiOutputStyleRow
        Inherits Global.System.Data.DataRow
        
        Public Property GokiBarGraphColorJunUriagedaka() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorJunUriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBarGraphColorJunUriagedaka' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorJunUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBarGraphColorUriageGenka() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageGenkaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageGenkaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBarGraphColorUriageGenka() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageGenkaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBarGraphColorUriageGenka' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageGenkaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBarGraphColorUriageRieki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBarGraphColorUriageRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBarGraphColorUriageRieki' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBarGraphColorHankanhi() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorHankanhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorHankanhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBarGraphColorHankanhi() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorHankanhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBarGraphColorHankanhi' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorHankanhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBarGraphColorEigyoRieki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorEigyoRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorEigyoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBarGraphColorEigyoRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorEigyoRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBarGraphColorEigyoRieki' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorEigyoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBarGraphPatternJunUriagedaka() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternJunUriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternJunUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBarGraphPatternJunUriagedaka() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternJunUriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBarGraphPatternJunUriagedaka' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternJunUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBarGraphPatternUriageGenka() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageGenkaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageGenkaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBarGraphPatternUriageGenka() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageGenkaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBarGraphPatternUriageGenka' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageGenkaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBarGraphPatternUriageRieki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBarGraphPatternUriageRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBarGraphPatternUriageRieki' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBarGraphPatternHankanhi() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternHankanhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternHankanhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBarGraphPatternHankanhi() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternHankanhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBarGraphPatternHankanhi' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternHankanhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiBarGraphPatternEigyoRieki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternEigyoRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternEigyoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiBarGraphPatternEigyoRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternEigyoRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiBarGraphPatternEigyoRieki' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternEigyoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiLineGraphColorUriageRieki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorUriageRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorUriageRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiLineGraphColorUriageRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorUriageRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiLineGraphColorUriageRieki' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorUriageRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiLineGraphColorEigyoRieki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorEigyoRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorEigyoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiLineGraphColorEigyoRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorEigyoRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiLineGraphColorEigyoRieki' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorEigyoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiLineGraphColorKeieiRieki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorKeieiRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorKeieiRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiLineGraphColorKeieiRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorKeieiRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiLineGraphColorKeieiRieki' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorKeieiRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiLineGraphPatternUriageRieki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternUriageRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternUriageRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiLineGraphPatternUriageRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternUriageRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiLineGraphPatternUriageRieki' の値は DB"& _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternUriageRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiLineGraphPatternEigyoRieki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternEigyoRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternEigyoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiLineGraphPatternEigyoRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternEigyoRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiLineGraphPatternEigyoRieki' の値は DB"& _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternEigyoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiLineGraphPatternKeieiRieki() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternKeieiRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternKeieiRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiLineGraphPatternKeieiRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternKeieiRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiLineGraphPatternKeieiRieki' の値は DB"& _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternKeieiRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiTanniKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.GokiTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiTanniKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokiKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.GokiKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokiKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.GokiKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'GokiKessanShiwakeKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.GokiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNikiHikakuTaishakuKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NikiHikakuTaishakuKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuTaishakuKessanShiwakeKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNikiHikakuTaishakuTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NikiHikakuTaishakuTanniKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuTaishakuTanniKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuTanniKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNikiHikakuTaishakuZenkiOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuZenkiOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuZenkiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NikiHikakuTaishakuZenkiOutput() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuZenkiOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuTaishakuZenkiOutput' の値は DBNul"& _
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuZenkiOutputColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNikiHikakuSonnekiKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiKessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
