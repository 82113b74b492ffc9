'------------------------------------------------------------------------------
' Typed DataSet ZaiProjectInfoData: the columns its own Designer lacks, written from the columns its callers use
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Partial Public Class ZaiProjectInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiProjectInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiProjectInfoRow)
        
        Private columnBumonCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The own Sub New ends with EndInit: the columns the own InitClass lacks are added here, after its columns.
        ''' </summary>
        Public Overrides Sub EndInit()
            If Me.Columns("BumonCode") Is Nothing Then
                Me.InitClassRest()
            End If
            MyBase.EndInit()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClassRest()
            Me.columnBumonCode = New Global.System.Data.DataColumn("BumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode
            End Get
        End Property
    End Class
    
    Partial Public Class M_ZaiProjectInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableM_ZaiProjectInfo.BumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectInfo.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectInfo.BumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectInfo' にある列 'BumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectInfo.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectInfo.BumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCodeNull()
            Me(Me.tableM_ZaiProjectInfo.BumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
