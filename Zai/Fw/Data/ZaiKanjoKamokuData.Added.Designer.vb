'------------------------------------------------------------------------------
' Typed DataSet ZaiKanjoKamokuData: the columns its own Designer lacks, written from the columns its callers use
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Partial Public Class ZaiKanjoKamokuData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKanjoKamokuDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiKanjoKamokuRow)
        
        Private columnKanjoKamokuKbn As Global.System.Data.DataColumn
        
        Private columnHjNen As Global.System.Data.DataColumn
        
        Private columnKessanKbn As Global.System.Data.DataColumn
        
        Private columnKanjoKamokuCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The own Sub New ends with EndInit: the columns the own InitClass lacks are added here, after its columns.
        ''' </summary>
        Public Overrides Sub EndInit()
            If Me.Columns("KanjoKamokuKbn") Is Nothing Then
                Me.InitClassRest()
            End If
            MyBase.EndInit()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClassRest()
            Me.columnKanjoKamokuKbn = New Global.System.Data.DataColumn("KanjoKamokuKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanjoKamokuKbn)
            Me.columnHjNen = New Global.System.Data.DataColumn("HjNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHjNen)
            Me.columnKessanKbn = New Global.System.Data.DataColumn("KessanKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbn)
            Me.columnKanjoKamokuCode = New Global.System.Data.DataColumn("KanjoKamokuCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanjoKamokuCode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KanjoKamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanjoKamokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HjNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHjNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KanjoKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanjoKamokuCode
            End Get
        End Property
        
    End Class
    
    Partial Public Class M_ZaiKanjoKamokuRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanjoKamokuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKanjoKamoku.KanjoKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKanjoKamoku.KanjoKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanjoKamokuKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKanjoKamoku.KanjoKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKanjoKamoku' にある列 'KanjoKamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKanjoKamoku.KanjoKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHjNen() As Object
            Get
                Return Me(Me.tableM_ZaiKanjoKamoku.HjNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKanjoKamoku.HjNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HjNen() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKanjoKamoku.HjNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKanjoKamoku' にある列 'HjNen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKanjoKamoku.HjNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKanjoKamoku.KessanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKanjoKamoku.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKanjoKamoku.KessanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKanjoKamoku' にある列 'KessanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKanjoKamoku.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanjoKamokuCode() As Object
            Get
                Return Me(Me.tableM_ZaiKanjoKamoku.KanjoKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKanjoKamoku.KanjoKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanjoKamokuCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKanjoKamoku.KanjoKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKanjoKamoku' にある列 'KanjoKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKanjoKamoku.KanjoKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKanjoKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKanjoKamoku.KanjoKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKanjoKamokuKbnNull()
            Me(Me.tableM_ZaiKanjoKamoku.KanjoKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHjNenNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKanjoKamoku.HjNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHjNenNull()
            Me(Me.tableM_ZaiKanjoKamoku.HjNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKanjoKamoku.KessanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNull()
            Me(Me.tableM_ZaiKanjoKamoku.KessanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKanjoKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKanjoKamoku.KanjoKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKanjoKamokuCodeNull()
            Me(Me.tableM_ZaiKanjoKamoku.KanjoKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
