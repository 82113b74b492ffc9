'------------------------------------------------------------------------------
' Typed DataSet CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData"
    
    Private tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable
    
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
            If (Not (ds.Tables("CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData")) Is Nothing) Then
                MyBase.Tables.Add(New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable(ds.Tables("CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData")))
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
    Public ReadOnly Property CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData() As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable
        Get
            Return Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData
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
        Dim cln As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData = CType(MyBase.Clone,CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData)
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
            If (Not (ds.Tables("CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData")) Is Nothing) Then
                MyBase.Tables.Add(New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable(ds.Tables("CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData")))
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
        Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData = CType(MyBase.Tables("CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData"),CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData) Is Nothing) Then
                Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData = New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable()
        MyBase.Tables.Add(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData() As Boolean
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
        Dim ds As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData = New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData()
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
    Public Delegate Sub CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEventHandler(ByVal sender As Object, ByVal e As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow)
        
        Private columnChoseiInputKbn As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnShosaiChoseiInputKbn As Global.System.Data.DataColumn
        
        Private columnShikibetsuKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKagenKbn As Global.System.Data.DataColumn
        
        Private columnChoseiInputKbnName As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuCode As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuName As Global.System.Data.DataColumn
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnShikibetsuKamokuKbn As Global.System.Data.DataColumn
        
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnInyoKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData"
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
        Public ReadOnly Property ChoseiInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoseiKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenban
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikibetsuKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikibetsuKamokuNaibuID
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
        Public ReadOnly Property ChoseiInputKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiInputKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoseiKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoseiKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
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
        Public ReadOnly Property HojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoNaibuID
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow
            Get
                Return CType(Me.Rows(index),CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChanging As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChanged As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowDeleting As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowDeleted As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow(ByVal row As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow(ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Integer, ByVal Renban As Integer, ByVal ShosaiChoseiInputKbn As String, ByVal ShikibetsuKamokuNaibuID As Integer, ByVal KagenKbn As String, ByVal ChoseiInputKbnName As String, ByVal ChoseiKamokuCode As String, ByVal ChoseiKamokuName As String, ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ShikibetsuKamokuKbn As String, ByVal HojoNaibuID As Integer, ByVal InyoKbn As String) As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow
            Dim rowCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow = CType(Me.NewRow,CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow)
            Dim columnValuesArray() As Object = New Object() {ChoseiInputKbn, ChoseiKamokuNaibuID, Renban, ShosaiChoseiInputKbn, ShikibetsuKamokuNaibuID, KagenKbn, ChoseiInputKbnName, ChoseiKamokuCode, ChoseiKamokuName, JimushoID, NaibuID, ShikibetsuKamokuKbn, HojoNaibuID, InyoKbn}
            rowCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow)
            Return rowCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable = CType(MyBase.Clone,CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnChoseiInputKbn = MyBase.Columns("ChoseiInputKbn")
            Me.columnChoseiKamokuNaibuID = MyBase.Columns("ChoseiKamokuNaibuID")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnShosaiChoseiInputKbn = MyBase.Columns("ShosaiChoseiInputKbn")
            Me.columnShikibetsuKamokuNaibuID = MyBase.Columns("ShikibetsuKamokuNaibuID")
            Me.columnKagenKbn = MyBase.Columns("KagenKbn")
            Me.columnChoseiInputKbnName = MyBase.Columns("ChoseiInputKbnName")
            Me.columnChoseiKamokuCode = MyBase.Columns("ChoseiKamokuCode")
            Me.columnChoseiKamokuName = MyBase.Columns("ChoseiKamokuName")
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShikibetsuKamokuKbn = MyBase.Columns("ShikibetsuKamokuKbn")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnInyoKbn = MyBase.Columns("InyoKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnChoseiInputKbn = New Global.System.Data.DataColumn("ChoseiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiInputKbn)
            Me.columnChoseiKamokuNaibuID = New Global.System.Data.DataColumn("ChoseiKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuNaibuID)
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnShosaiChoseiInputKbn = New Global.System.Data.DataColumn("ShosaiChoseiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShosaiChoseiInputKbn)
            Me.columnShikibetsuKamokuNaibuID = New Global.System.Data.DataColumn("ShikibetsuKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuNaibuID)
            Me.columnKagenKbn = New Global.System.Data.DataColumn("KagenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKagenKbn)
            Me.columnChoseiInputKbnName = New Global.System.Data.DataColumn("ChoseiInputKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiInputKbnName)
            Me.columnChoseiKamokuCode = New Global.System.Data.DataColumn("ChoseiKamokuCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuCode)
            Me.columnChoseiKamokuName = New Global.System.Data.DataColumn("ChoseiKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuName)
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnShikibetsuKamokuKbn = New Global.System.Data.DataColumn("ShikibetsuKamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuKbn)
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnInyoKbn = New Global.System.Data.DataColumn("InyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKbn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow() As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow
            Return CType(Me.NewRow,CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangedEvent) Is Nothing) Then
                RaiseEvent CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChanged(Me, New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEvent(CType(e.Row,CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangingEvent) Is Nothing) Then
                RaiseEvent CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChanging(Me, New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEvent(CType(e.Row,CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowDeleted(Me, New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEvent(CType(e.Row,CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowDeleting(Me, New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEvent(CType(e.Row,CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow(ByVal row As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData = New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData()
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
            attribute2.FixedValue = "CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable"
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
    Partial Public Class CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData = CType(Me.Table,CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiInputKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiInputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'ChoseiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'ChoseiKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Renban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.RenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'Renban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShosaiChoseiInputKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShosaiChoseiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShosaiChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShosaiChoseiInputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShosaiChoseiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'ShosaiChoseiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShosaiChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikibetsuKamokuNaibuID() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikibetsuKamokuNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'ShikibetsuKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKagenKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.KagenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.KagenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KagenKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.KagenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'KagenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.KagenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiInputKbnName() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiInputKbnName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'ChoseiInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuCode() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'ChoseiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuName() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'ChoseiKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.JimushoIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'JimushoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.NaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'NaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikibetsuKamokuKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikibetsuKamokuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'ShikibetsuKamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.HojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'HojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.InyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.InyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData' にある列 'InyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiInputKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuNaibuIDNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenbanNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.RenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenbanNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.RenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShosaiChoseiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShosaiChoseiInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShosaiChoseiInputKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShosaiChoseiInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikibetsuKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikibetsuKamokuNaibuIDNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKagenKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.KagenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKagenKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.KagenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiInputKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiInputKbnNameNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiInputKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuCodeNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuNameNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ChoseiKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikibetsuKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikibetsuKamokuKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.ShikibetsuKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.HojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNaibuIDNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.HojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.InyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.InyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow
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
