'------------------------------------------------------------------------------
' Typed DataSet ZaiSeikyuKbnInfoData: the columns its own Designer lacks, written from the columns its callers use
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Partial Public Class ZaiSeikyuKbnInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiSeikyuKbnInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiSeikyuKbnInfoRow)
        
        Private columnKeikasochi As Global.System.Data.DataColumn
        
        Private columnKeikasochiTekiyoDate As Global.System.Data.DataColumn
        
        Private columnSeikyuKbnRealCode As Global.System.Data.DataColumn
        
        Private columnKeikasochiKigenFrom As Global.System.Data.DataColumn
        
        Private columnKeikasochiKigenTo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The own Sub New ends with EndInit: the columns the own InitClass lacks are added here, after its columns.
        ''' </summary>
        Public Overrides Sub EndInit()
            If Me.Columns("Keikasochi") Is Nothing Then
                Me.InitClassRest()
            End If
            MyBase.EndInit()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClassRest()
            Me.columnKeikasochi = New Global.System.Data.DataColumn("Keikasochi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikasochi)
            Me.columnKeikasochiTekiyoDate = New Global.System.Data.DataColumn("KeikasochiTekiyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikasochiTekiyoDate)
            Me.columnSeikyuKbnRealCode = New Global.System.Data.DataColumn("SeikyuKbnRealCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeikyuKbnRealCode)
            Me.columnKeikasochiKigenFrom = New Global.System.Data.DataColumn("KeikasochiKigenFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikasochiKigenFrom)
            Me.columnKeikasochiKigenTo = New Global.System.Data.DataColumn("KeikasochiKigenTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikasochiKigenTo)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikasochiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikasochi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikasochiTekiyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikasochiTekiyoDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeikyuKbnRealCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuKbnRealCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikasochiKigenFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikasochiKigenFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikasochiKigenToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikasochiKigenTo
            End Get
        End Property
        
    End Class
    
    Partial Public Class M_ZaiSeikyuKbnInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikasochi() As Object
            Get
                Return Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Keikasochi() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSeikyuKbnInfo' にある列 'Keikasochi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikasochiTekiyoDate() As Object
            Get
                Return Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiTekiyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiTekiyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeikasochiTekiyoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiTekiyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSeikyuKbnInfo' にある列 'KeikasochiTekiyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiTekiyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeikyuKbnRealCode() As Object
            Get
                Return Me(Me.tableM_ZaiSeikyuKbnInfo.SeikyuKbnRealCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSeikyuKbnInfo.SeikyuKbnRealCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeikyuKbnRealCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiSeikyuKbnInfo.SeikyuKbnRealCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiSeikyuKbnInfo' にある列 'SeikyuKbnRealCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiSeikyuKbnInfo.SeikyuKbnRealCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikasochiKigenFrom() As Object
            Get
                Return Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenFromColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing while the cell is null (the import screens take Min/Max over the dates that are set).
        ''' </summary>
        Public Property KeikasochiKigenFrom() As Global.System.Nullable(Of Date)
            Get
                If Me.IsNull(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenFromColumn.ColumnName) Then Return Nothing
                Return CType(Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenFromColumn.ColumnName), Date)
            End Get
            Set
                If value.HasValue Then
                    Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenFromColumn.ColumnName) = value.Value
                Else
                    Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenFromColumn.ColumnName) = Global.System.Convert.DBNull
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikasochiKigenTo() As Object
            Get
                Return Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenToColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing while the cell is null (the import screens take Min/Max over the dates that are set).
        ''' </summary>
        Public Property KeikasochiKigenTo() As Global.System.Nullable(Of Date)
            Get
                If Me.IsNull(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenToColumn.ColumnName) Then Return Nothing
                Return CType(Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenToColumn.ColumnName), Date)
            End Get
            Set
                If value.HasValue Then
                    Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenToColumn.ColumnName) = value.Value
                Else
                    Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenToColumn.ColumnName) = Global.System.Convert.DBNull
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikasochiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikasochiNull()
            Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikasochiTekiyoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiTekiyoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikasochiTekiyoDateNull()
            Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiTekiyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeikyuKbnRealCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSeikyuKbnInfo.SeikyuKbnRealCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeikyuKbnRealCodeNull()
            Me(Me.tableM_ZaiSeikyuKbnInfo.SeikyuKbnRealCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikasochiKigenFromNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikasochiKigenFromNull()
            Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikasochiKigenToNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikasochiKigenToNull()
            Me(Me.tableM_ZaiSeikyuKbnInfo.KeikasochiKigenToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
