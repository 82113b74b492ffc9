Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Fw2
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class CZaiShiwakeListInputControlUseData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiShiwakeListInputControlUseRow
        Inherits Global.System.Data.DataRow

        Public Property KashiSeikyuKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.KashiSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'KashiSeikyuKbnName' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShohizeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.ShohizeigakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ShohizeigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Shohizeigaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShiwakeListInputControlUse.ShohizeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'Shohizeigaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ShohizeigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NImportFlg() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.ImportFlgColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ImportFlgColumn.ColumnName) = value
            End Set
        End Property

        Public Property ImportFlg() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeListInputControlUse.ImportFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'ImportFlg' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ImportFlgColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NImportFlgDisableKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.ImportFlgDisableKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ImportFlgDisableKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ImportFlgDisableKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeListInputControlUse.ImportFlgDisableKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'ImportFlgDisableKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ImportFlgDisableKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NStatus() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.StatusColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.StatusColumn.ColumnName) = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.StatusColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'Status' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.StatusColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NPath() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.PathColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.PathColumn.ColumnName) = value
            End Set
        End Property

        Public Property Path() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.PathColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'Path' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.PathColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFileName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.FileNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.FileNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property FileName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.FileNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'FileName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.FileNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NImageType() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.ImageTypeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ImageTypeColumn.ColumnName) = value
            End Set
        End Property

        Public Property ImageType() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.ImageTypeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'ImageType' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ImageTypeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NImagePageNo() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.ImagePageNoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ImagePageNoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ImagePageNo() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeListInputControlUse.ImagePageNoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'ImagePageNo' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ImagePageNoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NCategoryID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.CategoryIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.CategoryIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property CategoryID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.CategoryIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'CategoryID' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.CategoryIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NCategoryName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.CategoryNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.CategoryNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property CategoryName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.CategoryNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'CategoryName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.CategoryNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NGenreID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.GenreIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.GenreIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenreID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.GenreIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'GenreID' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.GenreIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NGenreName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.GenreNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.GenreNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenreName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.GenreNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'GenreName' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.GenreNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NPlaceName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.PlaceNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.PlaceNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property PlaceName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.PlaceNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'PlaceName' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.PlaceNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAnalysisPosition() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.AnalysisPositionColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.AnalysisPositionColumn.ColumnName) = value
            End Set
        End Property

        Public Property AnalysisPosition() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.AnalysisPositionColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'AnalysisPosition' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.AnalysisPositionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIsAnalyzeError() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.IsAnalyzeErrorColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.IsAnalyzeErrorColumn.ColumnName) = value
            End Set
        End Property

        Public Property IsAnalyzeError() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeListInputControlUse.IsAnalyzeErrorColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'IsAnalyzeError' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.IsAnalyzeErrorColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMappingYoso() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingYosoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingYosoColumn.ColumnName) = value
            End Set
        End Property

        Public Property MappingYoso() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingYosoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'MappingYoso' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingYosoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYokinKariKashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.YokinKariKashiKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.YokinKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property YokinKariKashiKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.YokinKariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'YokinKariKashiKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.YokinKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIsNeedDuplicateCheck() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.IsNeedDuplicateCheckColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.IsNeedDuplicateCheckColumn.ColumnName) = value
            End Set
        End Property

        Public Property IsNeedDuplicateCheck() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeListInputControlUse.IsNeedDuplicateCheckColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'IsNeedDuplicateCheck' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.IsNeedDuplicateCheckColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDuplicateCheckData() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.DuplicateCheckDataColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.DuplicateCheckDataColumn.ColumnName) = value
            End Set
        End Property

        Public Property DuplicateCheckData() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.DuplicateCheckDataColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'DuplicateCheckData' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.DuplicateCheckDataColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NStaticStatus() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.StaticStatusColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.StaticStatusColumn.ColumnName) = value
            End Set
        End Property

        Public Property StaticStatus() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeListInputControlUse.StaticStatusColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'StaticStatus' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.StaticStatusColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NInvoiceNumber() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceNumberColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceNumberColumn.ColumnName) = value
            End Set
        End Property

        Public Property InvoiceNumber() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'InvoiceNumber' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceNumberColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NInvoiceName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property InvoiceName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'InvoiceName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceNameColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
