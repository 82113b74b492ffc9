'------------------------------------------------------------------------------
' Typed DataSet ZaiShiwakeDenpyoData: the columns its own Designer lacks, written from the columns its callers use
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Partial Public Class ZaiShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiShiwakeDenpyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiShiwakeDenpyoRow)
        
        Private columnKariShohizeiSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKashiShohizeiSeikyuKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The own Sub New ends with EndInit: the columns the own InitClass lacks are added here, after its columns.
        ''' </summary>
        Public Overrides Sub EndInit()
            If Me.Columns("KariShohizeiSeikyuKbn") Is Nothing Then
                Me.InitClassRest()
            End If
            MyBase.EndInit()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClassRest()
            Me.columnKariShohizeiSeikyuKbn = New Global.System.Data.DataColumn("KariShohizeiSeikyuKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariShohizeiSeikyuKbn)
            Me.columnKashiShohizeiSeikyuKbn = New Global.System.Data.DataColumn("KashiShohizeiSeikyuKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiShohizeiSeikyuKbn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariShohizeiSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariShohizeiSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiShohizeiSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiShohizeiSeikyuKbn
            End Get
        End Property
        
    End Class
    
    Partial Public Class M_ZaiShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariShohizeiSeikyuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeDenpyo.KariShohizeiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeDenpyo.KariShohizeiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariShohizeiSeikyuKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiShiwakeDenpyo.KariShohizeiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeDenpyo' にある列 'KariShohizeiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeDenpyo.KariShohizeiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiShohizeiSeikyuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeDenpyo.KashiShohizeiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeDenpyo.KashiShohizeiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiShohizeiSeikyuKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiShiwakeDenpyo.KashiShohizeiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeDenpyo' にある列 'KashiShohizeiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeDenpyo.KashiShohizeiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariShohizeiSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeDenpyo.KariShohizeiSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariShohizeiSeikyuKbnNull()
            Me(Me.tableM_ZaiShiwakeDenpyo.KariShohizeiSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiShohizeiSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeDenpyo.KashiShohizeiSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiShohizeiSeikyuKbnNull()
            Me(Me.tableM_ZaiShiwakeDenpyo.KashiShohizeiSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
