'------------------------------------------------------------------------------
' Typed DataSet ZaiEtaxKanjoKamokuData: the columns its own Designer lacks, written from the columns its callers use
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Partial Public Class ZaiEtaxKanjoKamokuData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiEtaxKanjoKamokuDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiEtaxKanjoKamokuRow)
        
        Private columnSheetKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The own Sub New ends with EndInit: the columns the own InitClass lacks are added here, after its columns.
        ''' </summary>
        Public Overrides Sub EndInit()
            If Me.Columns("SheetKbn") Is Nothing Then
                Me.InitClassRest()
            End If
            MyBase.EndInit()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClassRest()
            Me.columnSheetKbn = New Global.System.Data.DataColumn("SheetKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheetKbn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SheetKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheetKbn
            End Get
        End Property
    End Class
    
    Partial Public Class M_ZaiEtaxKanjoKamokuRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSheetKbn() As Object
            Get
                Return Me(Me.tableM_ZaiEtaxKanjoKamoku.SheetKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiEtaxKanjoKamoku.SheetKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SheetKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiEtaxKanjoKamoku.SheetKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiEtaxKanjoKamoku' にある列 'SheetKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiEtaxKanjoKamoku.SheetKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSheetKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiEtaxKanjoKamoku.SheetKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSheetKbnNull()
            Me(Me.tableM_ZaiEtaxKanjoKamoku.SheetKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
