Option Strict Off
Option Explicit On

Partial Public Class ZaiNikkiChoRenzokuSearchPatternData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiNikkiChoRenzokuSearchPatternRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariKamokuNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariKamokuNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuNaibuIDFrom() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariKamokuNaibuIDFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KariKamokuNaibuIDFrom' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariKamokuNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariHojoNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariHojoNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoNaibuIDFrom() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariHojoNaibuIDFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KariHojoNaibuIDFrom' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariHojoNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariKamokuNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariKamokuNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuNaibuIDTo() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariKamokuNaibuIDToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KariKamokuNaibuIDTo' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariKamokuNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariHojoNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariHojoNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoNaibuIDTo() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariHojoNaibuIDToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KariHojoNaibuIDTo' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariHojoNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariRonriKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariRonriKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariRonriKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariRonriKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariRonriKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KariRonriKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KariRonriKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiKamokuNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiKamokuNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuNaibuIDFrom() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiKamokuNaibuIDFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KashiKamokuNaibuIDFrom' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiKamokuNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiHojoNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiHojoNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoNaibuIDFrom() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiHojoNaibuIDFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KashiHojoNaibuIDFrom' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiHojoNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiKamokuNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiKamokuNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuNaibuIDTo() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiKamokuNaibuIDToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KashiKamokuNaibuIDTo' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiKamokuNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiHojoNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiHojoNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoNaibuIDTo() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiHojoNaibuIDToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KashiHojoNaibuIDTo' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KashiHojoNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanShiwakeKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KessanShiwakeKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumberFrom() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DenpyoNumberFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DenpyoNumberFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoNumberFrom() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DenpyoNumberFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'DenpyoNumberFrom' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DenpyoNumberFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumberTo() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DenpyoNumberToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DenpyoNumberToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoNumberTo() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DenpyoNumberToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'DenpyoNumberTo' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DenpyoNumberToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuFrom() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KingakuFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KingakuFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuFrom() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KingakuFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KingakuFrom' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KingakuFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuTo() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KingakuToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KingakuToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuTo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KingakuToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KingakuTo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KingakuToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo1() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'Tekiyo1' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo2() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'Tekiyo2' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo3() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'Tekiyo3' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.Tekiyo3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoRonriKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.TekiyoRonriKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.TekiyoRonriKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoRonriKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.TekiyoRonriKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'TekiyoRonriKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.TekiyoRonriKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonKariKashiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'BumonKariKashiKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuIDFrom() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonNaibuIDFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'BumonNaibuIDFrom' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BumonNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
