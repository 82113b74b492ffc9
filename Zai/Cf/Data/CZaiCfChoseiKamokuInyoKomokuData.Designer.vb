'------------------------------------------------------------------------------
' Typed DataSet CZaiCfChoseiKamokuInyoKomokuData, written from the tables and columns its callers use
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCfChoseiKamokuInyoKomokuData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiCfChoseiKamokuInyoKomokuData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCfChoseiKamokuInyoKomokuData"
    
    Private tableC_ZaiCFChoseiKamokuInyoKomokuData As C_ZaiCFChoseiKamokuInyoKomokuDataDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("C_ZaiCFChoseiKamokuInyoKomokuData")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCFChoseiKamokuInyoKomokuDataDataTable(ds.Tables("C_ZaiCFChoseiKamokuInyoKomokuData")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiCFChoseiKamokuInyoKomokuData() As C_ZaiCFChoseiKamokuInyoKomokuDataDataTable
        Get
            Return Me.tableC_ZaiCFChoseiKamokuInyoKomokuData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CZaiCfChoseiKamokuInyoKomokuData = CType(MyBase.Clone,CZaiCfChoseiKamokuInyoKomokuData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiCFChoseiKamokuInyoKomokuData")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCFChoseiKamokuInyoKomokuDataDataTable(ds.Tables("C_ZaiCFChoseiKamokuInyoKomokuData")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableC_ZaiCFChoseiKamokuInyoKomokuData = CType(MyBase.Tables("C_ZaiCFChoseiKamokuInyoKomokuData"),C_ZaiCFChoseiKamokuInyoKomokuDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiCFChoseiKamokuInyoKomokuData) Is Nothing) Then
                Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiCfChoseiKamokuInyoKomokuData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiCFChoseiKamokuInyoKomokuData = New C_ZaiCFChoseiKamokuInyoKomokuDataDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiCFChoseiKamokuInyoKomokuData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CZaiCfChoseiKamokuInyoKomokuData = New CZaiCfChoseiKamokuInyoKomokuData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiCFChoseiKamokuInyoKomokuDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiCFChoseiKamokuInyoKomokuDataRow)
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnShikibetsuKamokuKbn As Global.System.Data.DataColumn
        
        Private columnShikibetsuKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKagenKbn As Global.System.Data.DataColumn
        
        Private columnInyoKbn As Global.System.Data.DataColumn
        
        Private columnKanjoGokeiCodeChar As Global.System.Data.DataColumn
        
        Private columnKanjoGokeiHyojiName As Global.System.Data.DataColumn
        
        Private columnHojoCode As Global.System.Data.DataColumn
        
        Private columnHojoName As Global.System.Data.DataColumn
        
        Private columnShosaiChoseiInputKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiCFChoseiKamokuInyoKomokuData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikibetsuKamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikibetsuKamokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikibetsuKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikibetsuKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KagenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKagenKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KanjoGokeiCodeCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanjoGokeiCodeChar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KanjoGokeiHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanjoGokeiHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShosaiChoseiInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShosaiChoseiInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiCFChoseiKamokuInyoKomokuDataRow
            Get
                Return CType(Me.Rows(index),C_ZaiCFChoseiKamokuInyoKomokuDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCFChoseiKamokuInyoKomokuDataRowChanging As C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCFChoseiKamokuInyoKomokuDataRowChanged As C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCFChoseiKamokuInyoKomokuDataRowDeleting As C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCFChoseiKamokuInyoKomokuDataRowDeleted As C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiCFChoseiKamokuInyoKomokuDataRow(ByVal row As C_ZaiCFChoseiKamokuInyoKomokuDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiCFChoseiKamokuInyoKomokuDataRow(ByVal Renban As Integer, ByVal ShikibetsuKamokuKbn As String, ByVal ShikibetsuKamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, ByVal KagenKbn As String, ByVal InyoKbn As String, ByVal KanjoGokeiCodeChar As String, ByVal KanjoGokeiHyojiName As String, ByVal HojoCode As String, ByVal HojoName As String, ByVal ShosaiChoseiInputKbn As String) As C_ZaiCFChoseiKamokuInyoKomokuDataRow
            Dim rowC_ZaiCFChoseiKamokuInyoKomokuDataRow As C_ZaiCFChoseiKamokuInyoKomokuDataRow = CType(Me.NewRow,C_ZaiCFChoseiKamokuInyoKomokuDataRow)
            Dim columnValuesArray() As Object = New Object() {Renban, ShikibetsuKamokuKbn, ShikibetsuKamokuNaibuID, HojoNaibuID, KagenKbn, InyoKbn, KanjoGokeiCodeChar, KanjoGokeiHyojiName, HojoCode, HojoName, ShosaiChoseiInputKbn}
            rowC_ZaiCFChoseiKamokuInyoKomokuDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiCFChoseiKamokuInyoKomokuDataRow)
            Return rowC_ZaiCFChoseiKamokuInyoKomokuDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiCFChoseiKamokuInyoKomokuDataDataTable = CType(MyBase.Clone,C_ZaiCFChoseiKamokuInyoKomokuDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiCFChoseiKamokuInyoKomokuDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnShikibetsuKamokuKbn = MyBase.Columns("ShikibetsuKamokuKbn")
            Me.columnShikibetsuKamokuNaibuID = MyBase.Columns("ShikibetsuKamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnKagenKbn = MyBase.Columns("KagenKbn")
            Me.columnInyoKbn = MyBase.Columns("InyoKbn")
            Me.columnKanjoGokeiCodeChar = MyBase.Columns("KanjoGokeiCodeChar")
            Me.columnKanjoGokeiHyojiName = MyBase.Columns("KanjoGokeiHyojiName")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnHojoName = MyBase.Columns("HojoName")
            Me.columnShosaiChoseiInputKbn = MyBase.Columns("ShosaiChoseiInputKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnShikibetsuKamokuKbn = New Global.System.Data.DataColumn("ShikibetsuKamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuKbn)
            Me.columnShikibetsuKamokuNaibuID = New Global.System.Data.DataColumn("ShikibetsuKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuNaibuID)
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnKagenKbn = New Global.System.Data.DataColumn("KagenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKagenKbn)
            Me.columnInyoKbn = New Global.System.Data.DataColumn("InyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKbn)
            Me.columnKanjoGokeiCodeChar = New Global.System.Data.DataColumn("KanjoGokeiCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanjoGokeiCodeChar)
            Me.columnKanjoGokeiHyojiName = New Global.System.Data.DataColumn("KanjoGokeiHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanjoGokeiHyojiName)
            Me.columnHojoCode = New Global.System.Data.DataColumn("HojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnHojoName = New Global.System.Data.DataColumn("HojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoName)
            Me.columnShosaiChoseiInputKbn = New Global.System.Data.DataColumn("ShosaiChoseiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShosaiChoseiInputKbn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiCFChoseiKamokuInyoKomokuDataRow() As C_ZaiCFChoseiKamokuInyoKomokuDataRow
            Return CType(Me.NewRow,C_ZaiCFChoseiKamokuInyoKomokuDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiCFChoseiKamokuInyoKomokuDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiCFChoseiKamokuInyoKomokuDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCFChoseiKamokuInyoKomokuDataRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFChoseiKamokuInyoKomokuDataRowChanged(Me, New C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEvent(CType(e.Row,C_ZaiCFChoseiKamokuInyoKomokuDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCFChoseiKamokuInyoKomokuDataRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFChoseiKamokuInyoKomokuDataRowChanging(Me, New C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEvent(CType(e.Row,C_ZaiCFChoseiKamokuInyoKomokuDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCFChoseiKamokuInyoKomokuDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFChoseiKamokuInyoKomokuDataRowDeleted(Me, New C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEvent(CType(e.Row,C_ZaiCFChoseiKamokuInyoKomokuDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCFChoseiKamokuInyoKomokuDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFChoseiKamokuInyoKomokuDataRowDeleting(Me, New C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEvent(CType(e.Row,C_ZaiCFChoseiKamokuInyoKomokuDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiCFChoseiKamokuInyoKomokuDataRow(ByVal row As C_ZaiCFChoseiKamokuInyoKomokuDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCfChoseiKamokuInyoKomokuData = New CZaiCfChoseiKamokuInyoKomokuData()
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
            attribute2.FixedValue = "C_ZaiCFChoseiKamokuInyoKomokuDataDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class C_ZaiCFChoseiKamokuInyoKomokuDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiCFChoseiKamokuInyoKomokuData As C_ZaiCFChoseiKamokuInyoKomokuDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCFChoseiKamokuInyoKomokuData = CType(Me.Table,C_ZaiCFChoseiKamokuInyoKomokuDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Renban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.RenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'Renban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikibetsuKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikibetsuKamokuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'ShikibetsuKamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikibetsuKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikibetsuKamokuNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'ShikibetsuKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'HojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKagenKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KagenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KagenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KagenKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KagenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'KagenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KagenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.InyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.InyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'InyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanjoGokeiCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanjoGokeiCodeChar() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'KanjoGokeiCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanjoGokeiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanjoGokeiHyojiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'KanjoGokeiHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'HojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'HojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShosaiChoseiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShosaiChoseiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShosaiChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShosaiChoseiInputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShosaiChoseiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCFChoseiKamokuInyoKomokuData' にある列 'ShosaiChoseiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShosaiChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenbanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.RenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenbanNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.RenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikibetsuKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikibetsuKamokuKbnNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikibetsuKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikibetsuKamokuNaibuIDNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShikibetsuKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNaibuIDNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKagenKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KagenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKagenKbnNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KagenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.InyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKbnNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.InyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKanjoGokeiCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKanjoGokeiCodeCharNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKanjoGokeiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKanjoGokeiHyojiNameNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.KanjoGokeiHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNameNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.HojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShosaiChoseiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShosaiChoseiInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShosaiChoseiInputKbnNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoKomokuData.ShosaiChoseiInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiCFChoseiKamokuInyoKomokuDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiCFChoseiKamokuInyoKomokuDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiCFChoseiKamokuInyoKomokuDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiCFChoseiKamokuInyoKomokuDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
