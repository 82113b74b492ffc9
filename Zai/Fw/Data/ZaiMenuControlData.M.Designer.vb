Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiMenuControlData
    Inherits Global.System.Data.DataSet

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class M_ZaiMenuControlDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiMenuControlRow)

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnMenuID As Global.System.Data.DataColumn

        Private columnMenuName As Global.System.Data.DataColumn

        Private columnFuncID As Global.System.Data.DataColumn

        Private columnMethodName As Global.System.Data.DataColumn

        Private columnFormID As Global.System.Data.DataColumn

        Private columnLicenceControl As Global.System.Data.DataColumn

        Private columnNoLicenceMode As Global.System.Data.DataColumn

        Private columnMenuFlg1 As Global.System.Data.DataColumn

        Private columnMenuFlg2 As Global.System.Data.DataColumn

        Private columnMenuFlg3 As Global.System.Data.DataColumn

        Private columnMenuFlg4 As Global.System.Data.DataColumn

        Private columnMenuFlg5 As Global.System.Data.DataColumn

        Private columnMenuFlg6 As Global.System.Data.DataColumn

        Private columnMenuFlg7 As Global.System.Data.DataColumn

        Private columnMenuFlg8 As Global.System.Data.DataColumn

        Private columnMenuFlg9 As Global.System.Data.DataColumn

        Private columnOption1 As Global.System.Data.DataColumn

        Private columnOption2 As Global.System.Data.DataColumn

        Private columnOption3 As Global.System.Data.DataColumn

        Private columnOption4 As Global.System.Data.DataColumn

        Private columnOption5 As Global.System.Data.DataColumn

        Private columnSubInputKbn As Global.System.Data.DataColumn

        Private columnPastNoEditKbn As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "M_ZaiMenuControl"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FuncIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuncID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FormIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LicenceControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenceControl
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property NoLicenceModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoLicenceMode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuFlg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuFlg1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuFlg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuFlg2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuFlg3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuFlg3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuFlg4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuFlg4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuFlg5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuFlg5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuFlg6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuFlg6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuFlg7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuFlg7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuFlg8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuFlg8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MenuFlg9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuFlg9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Option1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOption1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Option2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOption2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Option3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOption3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Option4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOption4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Option5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOption5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SubInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubInputKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PastNoEditKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPastNoEditKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiMenuControlRow
            Get
                Return CType(Me.Rows(index), M_ZaiMenuControlRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_ZaiMenuControlRowChanging As M_ZaiMenuControlRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_ZaiMenuControlRowChanged As M_ZaiMenuControlRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_ZaiMenuControlRowDeleting As M_ZaiMenuControlRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_ZaiMenuControlRowDeleted As M_ZaiMenuControlRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddM_ZaiMenuControlRow(ByVal row As M_ZaiMenuControlRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddM_ZaiMenuControlRow(ByVal JimushoID As String, ByVal MenuID As String, ByVal MenuName As String, ByVal FuncID As String, ByVal MethodName As String, ByVal FormID As String, ByVal LicenceControl As String, ByVal NoLicenceMode As String, ByVal MenuFlg1 As Boolean, ByVal MenuFlg2 As Boolean, ByVal MenuFlg3 As Boolean, ByVal MenuFlg4 As Boolean, ByVal MenuFlg5 As Boolean, ByVal MenuFlg6 As Boolean, ByVal MenuFlg7 As Boolean, ByVal MenuFlg8 As Boolean, ByVal MenuFlg9 As Boolean, ByVal Option1 As Boolean, ByVal Option2 As Boolean, ByVal Option3 As Boolean, ByVal Option4 As Boolean, ByVal Option5 As Boolean, ByVal SubInputKbn As Boolean, ByVal PastNoEditKbn As Boolean, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_ZaiMenuControlRow
            Dim rowM_ZaiMenuControlRow As M_ZaiMenuControlRow = CType(Me.NewRow, M_ZaiMenuControlRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, MenuID, MenuName, FuncID, MethodName, FormID, LicenceControl, NoLicenceMode, MenuFlg1, MenuFlg2, MenuFlg3, MenuFlg4, MenuFlg5, MenuFlg6, MenuFlg7, MenuFlg8, MenuFlg9, Option1, Option2, Option3, Option4, Option5, SubInputKbn, PastNoEditKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_ZaiMenuControlRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiMenuControlRow)
            Return rowM_ZaiMenuControlRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByJimushoIDMenuID(ByVal JimushoID As String, ByVal MenuID As String) As M_ZaiMenuControlRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, MenuID}), M_ZaiMenuControlRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiMenuControlDataTable = CType(MyBase.Clone, M_ZaiMenuControlDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiMenuControlDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnMenuID = MyBase.Columns("MenuID")
            Me.columnMenuName = MyBase.Columns("MenuName")
            Me.columnFuncID = MyBase.Columns("FuncID")
            Me.columnMethodName = MyBase.Columns("MethodName")
            Me.columnFormID = MyBase.Columns("FormID")
            Me.columnLicenceControl = MyBase.Columns("LicenceControl")
            Me.columnNoLicenceMode = MyBase.Columns("NoLicenceMode")
            Me.columnMenuFlg1 = MyBase.Columns("MenuFlg1")
            Me.columnMenuFlg2 = MyBase.Columns("MenuFlg2")
            Me.columnMenuFlg3 = MyBase.Columns("MenuFlg3")
            Me.columnMenuFlg4 = MyBase.Columns("MenuFlg4")
            Me.columnMenuFlg5 = MyBase.Columns("MenuFlg5")
            Me.columnMenuFlg6 = MyBase.Columns("MenuFlg6")
            Me.columnMenuFlg7 = MyBase.Columns("MenuFlg7")
            Me.columnMenuFlg8 = MyBase.Columns("MenuFlg8")
            Me.columnMenuFlg9 = MyBase.Columns("MenuFlg9")
            Me.columnOption1 = MyBase.Columns("Option1")
            Me.columnOption2 = MyBase.Columns("Option2")
            Me.columnOption3 = MyBase.Columns("Option3")
            Me.columnOption4 = MyBase.Columns("Option4")
            Me.columnOption5 = MyBase.Columns("Option5")
            Me.columnSubInputKbn = MyBase.Columns("SubInputKbn")
            Me.columnPastNoEditKbn = MyBase.Columns("PastNoEditKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnMenuID = New Global.System.Data.DataColumn("MenuID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuID)
            Me.columnMenuName = New Global.System.Data.DataColumn("MenuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuName)
            Me.columnFuncID = New Global.System.Data.DataColumn("FuncID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncID)
            Me.columnMethodName = New Global.System.Data.DataColumn("MethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodName)
            Me.columnFormID = New Global.System.Data.DataColumn("FormID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormID)
            Me.columnLicenceControl = New Global.System.Data.DataColumn("LicenceControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenceControl)
            Me.columnNoLicenceMode = New Global.System.Data.DataColumn("NoLicenceMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoLicenceMode)
            Me.columnMenuFlg1 = New Global.System.Data.DataColumn("MenuFlg1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuFlg1)
            Me.columnMenuFlg2 = New Global.System.Data.DataColumn("MenuFlg2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuFlg2)
            Me.columnMenuFlg3 = New Global.System.Data.DataColumn("MenuFlg3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuFlg3)
            Me.columnMenuFlg4 = New Global.System.Data.DataColumn("MenuFlg4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuFlg4)
            Me.columnMenuFlg5 = New Global.System.Data.DataColumn("MenuFlg5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuFlg5)
            Me.columnMenuFlg6 = New Global.System.Data.DataColumn("MenuFlg6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuFlg6)
            Me.columnMenuFlg7 = New Global.System.Data.DataColumn("MenuFlg7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuFlg7)
            Me.columnMenuFlg8 = New Global.System.Data.DataColumn("MenuFlg8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuFlg8)
            Me.columnMenuFlg9 = New Global.System.Data.DataColumn("MenuFlg9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuFlg9)
            Me.columnOption1 = New Global.System.Data.DataColumn("Option1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOption1)
            Me.columnOption2 = New Global.System.Data.DataColumn("Option2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOption2)
            Me.columnOption3 = New Global.System.Data.DataColumn("Option3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOption3)
            Me.columnOption4 = New Global.System.Data.DataColumn("Option4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOption4)
            Me.columnOption5 = New Global.System.Data.DataColumn("Option5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOption5)
            Me.columnSubInputKbn = New Global.System.Data.DataColumn("SubInputKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubInputKbn)
            Me.columnPastNoEditKbn = New Global.System.Data.DataColumn("PastNoEditKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPastNoEditKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnMenuID}, True))
            Me.columnJimushoID.AllowDBNull = False
            Me.columnMenuID.AllowDBNull = False
            Me.CaseSensitive = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewM_ZaiMenuControlRow() As M_ZaiMenuControlRow
            Return CType(Me.NewRow, M_ZaiMenuControlRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiMenuControlRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiMenuControlRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiMenuControlRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiMenuControlRowChanged(Me, New M_ZaiMenuControlRowChangeEvent(CType(e.Row, M_ZaiMenuControlRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiMenuControlRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiMenuControlRowChanging(Me, New M_ZaiMenuControlRowChangeEvent(CType(e.Row, M_ZaiMenuControlRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiMenuControlRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiMenuControlRowDeleted(Me, New M_ZaiMenuControlRowChangeEvent(CType(e.Row, M_ZaiMenuControlRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiMenuControlRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiMenuControlRowDeleting(Me, New M_ZaiMenuControlRowChangeEvent(CType(e.Row, M_ZaiMenuControlRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveM_ZaiMenuControlRow(ByVal row As M_ZaiMenuControlRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiMenuControlData = New ZaiMenuControlData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_ZaiMenuControlDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    Public Class M_ZaiMenuControlRow
        Inherits Global.System.Data.DataRow

        Private tableM_ZaiMenuControl As M_ZaiMenuControlDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiMenuControl = CType(Me.Table, M_ZaiMenuControlDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_ZaiMenuControl.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiMenuControl.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuID() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property MenuID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_ZaiMenuControl.MenuIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiMenuControl.MenuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuName() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property MenuName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiMenuControl.MenuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MenuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiMenuControl.MenuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFuncID() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.FuncIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.FuncIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property FuncID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiMenuControl.FuncIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'FuncID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiMenuControl.FuncIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMethodName() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MethodNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MethodNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property MethodName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiMenuControl.MethodNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MethodName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiMenuControl.MethodNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFormID() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.FormIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.FormIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property FormID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiMenuControl.FormIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'FormID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiMenuControl.FormIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLicenceControl() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.LicenceControlColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.LicenceControlColumn.ColumnName) = value
            End Set
        End Property

        Public Property LicenceControl() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiMenuControl.LicenceControlColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'LicenceControl' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiMenuControl.LicenceControlColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNoLicenceMode() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.NoLicenceModeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.NoLicenceModeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NoLicenceMode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiMenuControl.NoLicenceModeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'NoLicenceMode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiMenuControl.NoLicenceModeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuFlg1() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuFlg1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuFlg1Column.ColumnName) = value
            End Set
        End Property

        Public Property MenuFlg1() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.MenuFlg1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MenuFlg1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.MenuFlg1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuFlg2() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuFlg2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuFlg2Column.ColumnName) = value
            End Set
        End Property

        Public Property MenuFlg2() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.MenuFlg2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MenuFlg2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.MenuFlg2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuFlg3() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuFlg3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuFlg3Column.ColumnName) = value
            End Set
        End Property

        Public Property MenuFlg3() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.MenuFlg3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MenuFlg3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.MenuFlg3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuFlg4() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuFlg4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuFlg4Column.ColumnName) = value
            End Set
        End Property

        Public Property MenuFlg4() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.MenuFlg4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MenuFlg4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.MenuFlg4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuFlg5() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuFlg5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuFlg5Column.ColumnName) = value
            End Set
        End Property

        Public Property MenuFlg5() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.MenuFlg5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MenuFlg5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.MenuFlg5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuFlg6() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuFlg6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuFlg6Column.ColumnName) = value
            End Set
        End Property

        Public Property MenuFlg6() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.MenuFlg6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MenuFlg6' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.MenuFlg6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuFlg7() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuFlg7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuFlg7Column.ColumnName) = value
            End Set
        End Property

        Public Property MenuFlg7() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.MenuFlg7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MenuFlg7' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.MenuFlg7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuFlg8() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuFlg8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuFlg8Column.ColumnName) = value
            End Set
        End Property

        Public Property MenuFlg8() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.MenuFlg8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MenuFlg8' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.MenuFlg8Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMenuFlg9() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.MenuFlg9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.MenuFlg9Column.ColumnName) = value
            End Set
        End Property

        Public Property MenuFlg9() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.MenuFlg9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'MenuFlg9' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.MenuFlg9Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOption1() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.Option1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.Option1Column.ColumnName) = value
            End Set
        End Property

        Public Property Option1() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.Option1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'Option1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.Option1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOption2() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.Option2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.Option2Column.ColumnName) = value
            End Set
        End Property

        Public Property Option2() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.Option2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'Option2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.Option2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOption3() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.Option3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.Option3Column.ColumnName) = value
            End Set
        End Property

        Public Property Option3() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.Option3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'Option3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.Option3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOption4() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.Option4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.Option4Column.ColumnName) = value
            End Set
        End Property

        Public Property Option4() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.Option4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'Option4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.Option4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOption5() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.Option5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.Option5Column.ColumnName) = value
            End Set
        End Property

        Public Property Option5() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.Option5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'Option5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.Option5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSubInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.SubInputKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.SubInputKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SubInputKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.SubInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'SubInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.SubInputKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NPastNoEditKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.PastNoEditKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.PastNoEditKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property PastNoEditKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_ZaiMenuControl.PastNoEditKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'PastNoEditKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_ZaiMenuControl.PastNoEditKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_ZaiMenuControl.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableM_ZaiMenuControl.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_ZaiMenuControl.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_ZaiMenuControl.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiMenuControl.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_ZaiMenuControl.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_ZaiMenuControl.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiMenuControl' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_ZaiMenuControl.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMenuNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MenuNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMenuNameNull()
            Me(Me.tableM_ZaiMenuControl.MenuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFuncIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.FuncIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFuncIDNull()
            Me(Me.tableM_ZaiMenuControl.FuncIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMethodNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MethodNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMethodNameNull()
            Me(Me.tableM_ZaiMenuControl.MethodNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFormIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.FormIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFormIDNull()
            Me(Me.tableM_ZaiMenuControl.FormIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLicenceControlNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.LicenceControlColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLicenceControlNull()
            Me(Me.tableM_ZaiMenuControl.LicenceControlColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNoLicenceModeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.NoLicenceModeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNoLicenceModeNull()
            Me(Me.tableM_ZaiMenuControl.NoLicenceModeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMenuFlg1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MenuFlg1Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMenuFlg1Null()
            Me(Me.tableM_ZaiMenuControl.MenuFlg1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMenuFlg2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MenuFlg2Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMenuFlg2Null()
            Me(Me.tableM_ZaiMenuControl.MenuFlg2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMenuFlg3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MenuFlg3Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMenuFlg3Null()
            Me(Me.tableM_ZaiMenuControl.MenuFlg3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMenuFlg4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MenuFlg4Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMenuFlg4Null()
            Me(Me.tableM_ZaiMenuControl.MenuFlg4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMenuFlg5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MenuFlg5Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMenuFlg5Null()
            Me(Me.tableM_ZaiMenuControl.MenuFlg5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMenuFlg6Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MenuFlg6Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMenuFlg6Null()
            Me(Me.tableM_ZaiMenuControl.MenuFlg6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMenuFlg7Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MenuFlg7Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMenuFlg7Null()
            Me(Me.tableM_ZaiMenuControl.MenuFlg7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMenuFlg8Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MenuFlg8Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMenuFlg8Null()
            Me(Me.tableM_ZaiMenuControl.MenuFlg8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMenuFlg9Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.MenuFlg9Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMenuFlg9Null()
            Me(Me.tableM_ZaiMenuControl.MenuFlg9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsOption1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.Option1Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetOption1Null()
            Me(Me.tableM_ZaiMenuControl.Option1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsOption2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.Option2Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetOption2Null()
            Me(Me.tableM_ZaiMenuControl.Option2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsOption3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.Option3Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetOption3Null()
            Me(Me.tableM_ZaiMenuControl.Option3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsOption4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.Option4Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetOption4Null()
            Me(Me.tableM_ZaiMenuControl.Option4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsOption5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.Option5Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetOption5Null()
            Me(Me.tableM_ZaiMenuControl.Option5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSubInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.SubInputKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSubInputKbnNull()
            Me(Me.tableM_ZaiMenuControl.SubInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPastNoEditKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.PastNoEditKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPastNoEditKbnNull()
            Me(Me.tableM_ZaiMenuControl.PastNoEditKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiMenuControl.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiMenuControl.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiMenuControl.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiMenuControl.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class M_ZaiMenuControlRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As M_ZaiMenuControlRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As M_ZaiMenuControlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As M_ZaiMenuControlRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
