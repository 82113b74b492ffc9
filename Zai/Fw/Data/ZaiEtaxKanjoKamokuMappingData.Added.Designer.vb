'------------------------------------------------------------------------------
' Typed DataSet ZaiEtaxKanjoKamokuMappingData: the columns its own Designer lacks, written from the columns its callers use
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Partial Public Class ZaiEtaxKanjoKamokuMappingData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiEtaxKanjoKamokuMappingDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiEtaxKanjoKamokuMappingRow)
        
        Private columnCategory1 As Global.System.Data.DataColumn
        
        Private columnCategory2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The own Sub New ends with EndInit: the columns the own InitClass lacks are added here, after its columns.
        ''' </summary>
        Public Overrides Sub EndInit()
            If Me.Columns("Category1") Is Nothing Then
                Me.InitClassRest()
            End If
            MyBase.EndInit()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClassRest()
            Me.columnCategory1 = New Global.System.Data.DataColumn("Category1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory1)
            Me.columnCategory2 = New Global.System.Data.DataColumn("Category2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory2)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Category1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Category2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory2
            End Get
        End Property
        
    End Class
    
    Partial Public Class M_ZaiEtaxKanjoKamokuMappingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCategory1() As Object
            Get
                Return Me(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Category1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiEtaxKanjoKamokuMapping' にある列 'Category1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCategory2() As Object
            Get
                Return Me(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Category2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiEtaxKanjoKamokuMapping' にある列 'Category2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCategory1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCategory1Null()
            Me(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCategory2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCategory2Null()
            Me(Me.tableM_ZaiEtaxKanjoKamokuMapping.Category2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
