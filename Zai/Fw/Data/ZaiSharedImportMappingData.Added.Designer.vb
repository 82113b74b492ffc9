'------------------------------------------------------------------------------
' Typed DataSet ZaiSharedImportMappingData: the columns its own Designer lacks, written from the columns its callers use
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Partial Public Class ZaiSharedImportMappingData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiSharedImportMappingDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiSharedImportMappingRow)
        
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        Private columnJiKamokuRenban As Global.System.Data.DataColumn
        
        Private columnSort As Global.System.Data.DataColumn
        
        Private columnKamokuGaibuName As Global.System.Data.DataColumn
        
        Private columnHojoGaibuName As Global.System.Data.DataColumn
        
        Private columnDefaultSiwakeType As Global.System.Data.DataColumn
        
        Private columnAiteDataClass As Global.System.Data.DataColumn
        
        Private columnImport As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The own Sub New ends with EndInit: the columns the own InitClass lacks are added here, after its columns.
        ''' </summary>
        Public Overrides Sub EndInit()
            If Me.Columns("DenpyoDate") Is Nothing Then
                Me.InitClassRest()
            End If
            MyBase.EndInit()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClassRest()
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            Me.columnJiKamokuRenban = New Global.System.Data.DataColumn("JiKamokuRenban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJiKamokuRenban)
            Me.columnSort = New Global.System.Data.DataColumn("Sort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSort)
            Me.columnKamokuGaibuName = New Global.System.Data.DataColumn("KamokuGaibuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuGaibuName)
            Me.columnHojoGaibuName = New Global.System.Data.DataColumn("HojoGaibuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoGaibuName)
            Me.columnDefaultSiwakeType = New Global.System.Data.DataColumn("DefaultSiwakeType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultSiwakeType)
            Me.columnAiteDataClass = New Global.System.Data.DataColumn("AiteDataClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAiteDataClass)
            Me.columnImport = New Global.System.Data.DataColumn("Import", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImport)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JiKamokuRenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJiKamokuRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuGaibuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuGaibuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoGaibuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoGaibuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultSiwakeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultSiwakeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AiteDataClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAiteDataClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImport
            End Get
        End Property
        
    End Class
    
    Partial Public Class M_ZaiSharedImportMappingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableM_ZaiSharedImportMapping.DenpyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiSharedImportMapping.DenpyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSharedImportMapping' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKamokuRenban() As Object
            Get
                Return Me(Me.tableM_ZaiSharedImportMapping.JiKamokuRenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.JiKamokuRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKamokuRenban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiSharedImportMapping.JiKamokuRenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSharedImportMapping' にある列 'JiKamokuRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.JiKamokuRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSort() As Object
            Get
                Return Me(Me.tableM_ZaiSharedImportMapping.SortColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.SortColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Sort() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiSharedImportMapping.SortColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSharedImportMapping' にある列 'Sort' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.SortColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuGaibuName() As Object
            Get
                Return Me(Me.tableM_ZaiSharedImportMapping.KamokuGaibuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.KamokuGaibuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuGaibuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiSharedImportMapping.KamokuGaibuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSharedImportMapping' にある列 'KamokuGaibuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.KamokuGaibuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoGaibuName() As Object
            Get
                Return Me(Me.tableM_ZaiSharedImportMapping.HojoGaibuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.HojoGaibuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoGaibuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiSharedImportMapping.HojoGaibuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSharedImportMapping' にある列 'HojoGaibuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.HojoGaibuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDefaultSiwakeType() As Object
            Get
                Return Me(Me.tableM_ZaiSharedImportMapping.DefaultSiwakeTypeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.DefaultSiwakeTypeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DefaultSiwakeType() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiSharedImportMapping.DefaultSiwakeTypeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSharedImportMapping' にある列 'DefaultSiwakeType' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.DefaultSiwakeTypeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteDataClass() As Object
            Get
                Return Me(Me.tableM_ZaiSharedImportMapping.AiteDataClassColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.AiteDataClassColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteDataClass() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiSharedImportMapping.AiteDataClassColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSharedImportMapping' にある列 'AiteDataClass' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.AiteDataClassColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NImport() As Object
            Get
                Return Me(Me.tableM_ZaiSharedImportMapping.ImportColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.ImportColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Import() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiSharedImportMapping.ImportColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSharedImportMapping' にある列 'Import' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSharedImportMapping.ImportColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSharedImportMapping.DenpyoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateNull()
            Me(Me.tableM_ZaiSharedImportMapping.DenpyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJiKamokuRenbanNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSharedImportMapping.JiKamokuRenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJiKamokuRenbanNull()
            Me(Me.tableM_ZaiSharedImportMapping.JiKamokuRenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSharedImportMapping.SortColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortNull()
            Me(Me.tableM_ZaiSharedImportMapping.SortColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuGaibuNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSharedImportMapping.KamokuGaibuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuGaibuNameNull()
            Me(Me.tableM_ZaiSharedImportMapping.KamokuGaibuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoGaibuNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSharedImportMapping.HojoGaibuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoGaibuNameNull()
            Me(Me.tableM_ZaiSharedImportMapping.HojoGaibuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDefaultSiwakeTypeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSharedImportMapping.DefaultSiwakeTypeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDefaultSiwakeTypeNull()
            Me(Me.tableM_ZaiSharedImportMapping.DefaultSiwakeTypeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAiteDataClassNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSharedImportMapping.AiteDataClassColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAiteDataClassNull()
            Me(Me.tableM_ZaiSharedImportMapping.AiteDataClassColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImportNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSharedImportMapping.ImportColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImportNull()
            Me(Me.tableM_ZaiSharedImportMapping.ImportColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
