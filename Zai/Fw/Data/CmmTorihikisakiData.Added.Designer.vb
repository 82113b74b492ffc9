'------------------------------------------------------------------------------
' Typed DataSet CmmTorihikisakiData: the columns its own Designer lacks, written from the columns its callers use
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Partial Public Class CmmTorihikisakiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_CmmTorihikisakiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmTorihikisakiRow)
        
        Private columnNaibuTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnCheckKbn As Global.System.Data.DataColumn
        
        Private columnBunruiDaibunruiID As Global.System.Data.DataColumn
        
        Private columnRirekiNumber As Global.System.Data.DataColumn
        
        Private columnValidTerm As Global.System.Data.DataColumn
        
        Private columnImplantPriority As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The own Sub New ends with EndInit: the columns the own InitClass lacks are added here, after its columns.
        ''' </summary>
        Public Overrides Sub EndInit()
            If Me.Columns("NaibuTorihikiKbn") Is Nothing Then
                Me.InitClassRest()
            End If
            MyBase.EndInit()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClassRest()
            Me.columnNaibuTorihikiKbn = New Global.System.Data.DataColumn("NaibuTorihikiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuTorihikiKbn)
            Me.columnCheckKbn = New Global.System.Data.DataColumn("CheckKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckKbn)
            Me.columnBunruiDaibunruiID = New Global.System.Data.DataColumn("BunruiDaibunruiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBunruiDaibunruiID)
            Me.columnRirekiNumber = New Global.System.Data.DataColumn("RirekiNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRirekiNumber)
            Me.columnValidTerm = New Global.System.Data.DataColumn("ValidTerm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidTerm)
            Me.columnImplantPriority = New Global.System.Data.DataColumn("ImplantPriority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImplantPriority)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuTorihikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuTorihikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CheckKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunruiDaibunruiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunruiDaibunruiID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RirekiNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRirekiNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValidTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImplantPriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImplantPriority
            End Get
        End Property
        
    End Class
    
    Partial Public Class M_CmmTorihikisakiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableM_CmmTorihikisaki.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuTorihikiKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmTorihikisaki.NaibuTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmTorihikisaki' にある列 'NaibuTorihikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCheckKbn() As Object
            Get
                Return Me(Me.tableM_CmmTorihikisaki.CheckKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.CheckKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CheckKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmTorihikisaki.CheckKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmTorihikisaki' にある列 'CheckKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.CheckKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunruiDaibunruiID() As Object
            Get
                Return Me(Me.tableM_CmmTorihikisaki.BunruiDaibunruiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.BunruiDaibunruiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunruiDaibunruiID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmTorihikisaki.BunruiDaibunruiIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmTorihikisaki' にある列 'BunruiDaibunruiID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.BunruiDaibunruiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRirekiNumber() As Object
            Get
                Return Me(Me.tableM_CmmTorihikisaki.RirekiNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.RirekiNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RirekiNumber() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmTorihikisaki.RirekiNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmTorihikisaki' にある列 'RirekiNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.RirekiNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NValidTerm() As Object
            Get
                Return Me(Me.tableM_CmmTorihikisaki.ValidTermColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.ValidTermColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ValidTerm() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmTorihikisaki.ValidTermColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmTorihikisaki' にある列 'ValidTerm' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.ValidTermColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NImplantPriority() As Object
            Get
                Return Me(Me.tableM_CmmTorihikisaki.ImplantPriorityColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.ImplantPriorityColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ImplantPriority() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmTorihikisaki.ImplantPriorityColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmTorihikisaki' にある列 'ImplantPriority' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmTorihikisaki.ImplantPriorityColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuTorihikiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmTorihikisaki.NaibuTorihikiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuTorihikiKbnNull()
            Me(Me.tableM_CmmTorihikisaki.NaibuTorihikiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCheckKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmTorihikisaki.CheckKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCheckKbnNull()
            Me(Me.tableM_CmmTorihikisaki.CheckKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBunruiDaibunruiIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmTorihikisaki.BunruiDaibunruiIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBunruiDaibunruiIDNull()
            Me(Me.tableM_CmmTorihikisaki.BunruiDaibunruiIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRirekiNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmTorihikisaki.RirekiNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRirekiNumberNull()
            Me(Me.tableM_CmmTorihikisaki.RirekiNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValidTermNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmTorihikisaki.ValidTermColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValidTermNull()
            Me(Me.tableM_CmmTorihikisaki.ValidTermColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsImplantPriorityNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmTorihikisaki.ImplantPriorityColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetImplantPriorityNull()
            Me(Me.tableM_CmmTorihikisaki.ImplantPriorityColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
