Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiBumonNinzuMensekiOutputHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiBumonNinzuMensekiOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiBumonNinzuMensekiOutputHeaderData"
    
    Private tableC_ZaiBumonNinzuMensekiOutputHeader As C_ZaiBumonNinzuMensekiOutputHeaderDataTable
    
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
            If (Not (ds.Tables("C_ZaiBumonNinzuMensekiOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonNinzuMensekiOutputHeaderDataTable(ds.Tables("C_ZaiBumonNinzuMensekiOutputHeader")))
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
    Public ReadOnly Property C_ZaiBumonNinzuMensekiOutputHeader() As C_ZaiBumonNinzuMensekiOutputHeaderDataTable
        Get
            Return Me.tableC_ZaiBumonNinzuMensekiOutputHeader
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
        Dim cln As CZaiBumonNinzuMensekiOutputHeaderData = CType(MyBase.Clone,CZaiBumonNinzuMensekiOutputHeaderData)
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
            If (Not (ds.Tables("C_ZaiBumonNinzuMensekiOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonNinzuMensekiOutputHeaderDataTable(ds.Tables("C_ZaiBumonNinzuMensekiOutputHeader")))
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
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableC_ZaiBumonNinzuMensekiOutputHeader = CType(MyBase.Tables("C_ZaiBumonNinzuMensekiOutputHeader"),C_ZaiBumonNinzuMensekiOutputHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiBumonNinzuMensekiOutputHeader) Is Nothing) Then
                Me.tableC_ZaiBumonNinzuMensekiOutputHeader.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiBumonNinzuMensekiOutputHeaderData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiBumonNinzuMensekiOutputHeader = New C_ZaiBumonNinzuMensekiOutputHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiBumonNinzuMensekiOutputHeader)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiBumonNinzuMensekiOutputHeader() As Boolean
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
        Dim ds As CZaiBumonNinzuMensekiOutputHeaderData = New CZaiBumonNinzuMensekiOutputHeaderData()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiBumonNinzuMensekiOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonNinzuMensekiOutputHeaderRow)
        
        Private columnEra1 As Global.System.Data.DataColumn
        
        Private columnNen1 As Global.System.Data.DataColumn
        
        Private columnTsuki1 As Global.System.Data.DataColumn
        
        Private columnEra2 As Global.System.Data.DataColumn
        
        Private columnNen2 As Global.System.Data.DataColumn
        
        Private columnTsuki2 As Global.System.Data.DataColumn
        
        Private columnEra3 As Global.System.Data.DataColumn
        
        Private columnNen3 As Global.System.Data.DataColumn
        
        Private columnTsuki3 As Global.System.Data.DataColumn
        
        Private columnEra4 As Global.System.Data.DataColumn
        
        Private columnNen4 As Global.System.Data.DataColumn
        
        Private columnTsuki4 As Global.System.Data.DataColumn
        
        Private columnEra5 As Global.System.Data.DataColumn
        
        Private columnNen5 As Global.System.Data.DataColumn
        
        Private columnTsuki5 As Global.System.Data.DataColumn
        
        Private columnEra6 As Global.System.Data.DataColumn
        
        Private columnNen6 As Global.System.Data.DataColumn
        
        Private columnTsuki6 As Global.System.Data.DataColumn
        
        Private columnEra7 As Global.System.Data.DataColumn
        
        Private columnNen7 As Global.System.Data.DataColumn
        
        Private columnTsuki7 As Global.System.Data.DataColumn
        
        Private columnEra8 As Global.System.Data.DataColumn
        
        Private columnNen8 As Global.System.Data.DataColumn
        
        Private columnTsuki8 As Global.System.Data.DataColumn
        
        Private columnEra9 As Global.System.Data.DataColumn
        
        Private columnNen9 As Global.System.Data.DataColumn
        
        Private columnTsuki9 As Global.System.Data.DataColumn
        
        Private columnEra10 As Global.System.Data.DataColumn
        
        Private columnNen10 As Global.System.Data.DataColumn
        
        Private columnTsuki10 As Global.System.Data.DataColumn
        
        Private columnEra11 As Global.System.Data.DataColumn
        
        Private columnNen11 As Global.System.Data.DataColumn
        
        Private columnTsuki11 As Global.System.Data.DataColumn
        
        Private columnEra12 As Global.System.Data.DataColumn
        
        Private columnNen12 As Global.System.Data.DataColumn
        
        Private columnTsuki12 As Global.System.Data.DataColumn
        
        Private columnKessanTsukiKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiBumonNinzuMensekiOutputHeader"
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
        Public ReadOnly Property Era1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanTsukiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanTsukiKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonNinzuMensekiOutputHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiBumonNinzuMensekiOutputHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonNinzuMensekiOutputHeaderRowChanging As C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonNinzuMensekiOutputHeaderRowChanged As C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonNinzuMensekiOutputHeaderRowDeleting As C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonNinzuMensekiOutputHeaderRowDeleted As C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiBumonNinzuMensekiOutputHeaderRow(ByVal row As C_ZaiBumonNinzuMensekiOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiBumonNinzuMensekiOutputHeaderRow( _
                    ByVal Era1 As String,  _
                    ByVal Nen1 As Integer,  _
                    ByVal Tsuki1 As Integer,  _
                    ByVal Era2 As String,  _
                    ByVal Nen2 As Integer,  _
                    ByVal Tsuki2 As Integer,  _
                    ByVal Era3 As String,  _
                    ByVal Nen3 As Integer,  _
                    ByVal Tsuki3 As Integer,  _
                    ByVal Era4 As String,  _
                    ByVal Nen4 As Integer,  _
                    ByVal Tsuki4 As Integer,  _
                    ByVal Era5 As String,  _
                    ByVal Nen5 As Integer,  _
                    ByVal Tsuki5 As Integer,  _
                    ByVal Era6 As String,  _
                    ByVal Nen6 As Integer,  _
                    ByVal Tsuki6 As Integer,  _
                    ByVal Era7 As String,  _
                    ByVal Nen7 As Integer,  _
                    ByVal Tsuki7 As Integer,  _
                    ByVal Era8 As String,  _
                    ByVal Nen8 As Integer,  _
                    ByVal Tsuki8 As Integer,  _
                    ByVal Era9 As String,  _
                    ByVal Nen9 As Integer,  _
                    ByVal Tsuki9 As Integer,  _
                    ByVal Era10 As String,  _
                    ByVal Nen10 As Integer,  _
                    ByVal Tsuki10 As Integer,  _
                    ByVal Era11 As String,  _
                    ByVal Nen11 As Integer,  _
                    ByVal Tsuki11 As Integer,  _
                    ByVal Era12 As String,  _
                    ByVal Nen12 As Integer,  _
                    ByVal Tsuki12 As Integer,  _
                    ByVal KessanTsukiKbn As Boolean) As C_ZaiBumonNinzuMensekiOutputHeaderRow
            Dim rowC_ZaiBumonNinzuMensekiOutputHeaderRow As C_ZaiBumonNinzuMensekiOutputHeaderRow = CType(Me.NewRow,C_ZaiBumonNinzuMensekiOutputHeaderRow)
            Dim columnValuesArray() As Object = New Object() {Era1, Nen1, Tsuki1, Era2, Nen2, Tsuki2, Era3, Nen3, Tsuki3, Era4, Nen4, Tsuki4, Era5, Nen5, Tsuki5, Era6, Nen6, Tsuki6, Era7, Nen7, Tsuki7, Era8, Nen8, Tsuki8, Era9, Nen9, Tsuki9, _
                    Era10, Nen10, Tsuki10, Era11, Nen11, Tsuki11, Era12, Nen12, Tsuki12, KessanTsukiKbn}
            rowC_ZaiBumonNinzuMensekiOutputHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiBumonNinzuMensekiOutputHeaderRow)
            Return rowC_ZaiBumonNinzuMensekiOutputHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiBumonNinzuMensekiOutputHeaderDataTable = CType(MyBase.Clone,C_ZaiBumonNinzuMensekiOutputHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiBumonNinzuMensekiOutputHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEra1 = MyBase.Columns("Era1")
            Me.columnNen1 = MyBase.Columns("Nen1")
            Me.columnTsuki1 = MyBase.Columns("Tsuki1")
            Me.columnEra2 = MyBase.Columns("Era2")
            Me.columnNen2 = MyBase.Columns("Nen2")
            Me.columnTsuki2 = MyBase.Columns("Tsuki2")
            Me.columnEra3 = MyBase.Columns("Era3")
            Me.columnNen3 = MyBase.Columns("Nen3")
            Me.columnTsuki3 = MyBase.Columns("Tsuki3")
            Me.columnEra4 = MyBase.Columns("Era4")
            Me.columnNen4 = MyBase.Columns("Nen4")
            Me.columnTsuki4 = MyBase.Columns("Tsuki4")
            Me.columnEra5 = MyBase.Columns("Era5")
            Me.columnNen5 = MyBase.Columns("Nen5")
            Me.columnTsuki5 = MyBase.Columns("Tsuki5")
            Me.columnEra6 = MyBase.Columns("Era6")
            Me.columnNen6 = MyBase.Columns("Nen6")
            Me.columnTsuki6 = MyBase.Columns("Tsuki6")
            Me.columnEra7 = MyBase.Columns("Era7")
            Me.columnNen7 = MyBase.Columns("Nen7")
            Me.columnTsuki7 = MyBase.Columns("Tsuki7")
            Me.columnEra8 = MyBase.Columns("Era8")
            Me.columnNen8 = MyBase.Columns("Nen8")
            Me.columnTsuki8 = MyBase.Columns("Tsuki8")
            Me.columnEra9 = MyBase.Columns("Era9")
            Me.columnNen9 = MyBase.Columns("Nen9")
            Me.columnTsuki9 = MyBase.Columns("Tsuki9")
            Me.columnEra10 = MyBase.Columns("Era10")
            Me.columnNen10 = MyBase.Columns("Nen10")
            Me.columnTsuki10 = MyBase.Columns("Tsuki10")
            Me.columnEra11 = MyBase.Columns("Era11")
            Me.columnNen11 = MyBase.Columns("Nen11")
            Me.columnTsuki11 = MyBase.Columns("Tsuki11")
            Me.columnEra12 = MyBase.Columns("Era12")
            Me.columnNen12 = MyBase.Columns("Nen12")
            Me.columnTsuki12 = MyBase.Columns("Tsuki12")
            Me.columnKessanTsukiKbn = MyBase.Columns("KessanTsukiKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEra1 = New Global.System.Data.DataColumn("Era1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra1)
            Me.columnNen1 = New Global.System.Data.DataColumn("Nen1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen1)
            Me.columnTsuki1 = New Global.System.Data.DataColumn("Tsuki1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki1)
            Me.columnEra2 = New Global.System.Data.DataColumn("Era2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra2)
            Me.columnNen2 = New Global.System.Data.DataColumn("Nen2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen2)
            Me.columnTsuki2 = New Global.System.Data.DataColumn("Tsuki2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki2)
            Me.columnEra3 = New Global.System.Data.DataColumn("Era3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra3)
            Me.columnNen3 = New Global.System.Data.DataColumn("Nen3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen3)
            Me.columnTsuki3 = New Global.System.Data.DataColumn("Tsuki3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki3)
            Me.columnEra4 = New Global.System.Data.DataColumn("Era4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra4)
            Me.columnNen4 = New Global.System.Data.DataColumn("Nen4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen4)
            Me.columnTsuki4 = New Global.System.Data.DataColumn("Tsuki4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki4)
            Me.columnEra5 = New Global.System.Data.DataColumn("Era5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra5)
            Me.columnNen5 = New Global.System.Data.DataColumn("Nen5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen5)
            Me.columnTsuki5 = New Global.System.Data.DataColumn("Tsuki5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki5)
            Me.columnEra6 = New Global.System.Data.DataColumn("Era6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra6)
            Me.columnNen6 = New Global.System.Data.DataColumn("Nen6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen6)
            Me.columnTsuki6 = New Global.System.Data.DataColumn("Tsuki6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki6)
            Me.columnEra7 = New Global.System.Data.DataColumn("Era7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra7)
            Me.columnNen7 = New Global.System.Data.DataColumn("Nen7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen7)
            Me.columnTsuki7 = New Global.System.Data.DataColumn("Tsuki7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki7)
            Me.columnEra8 = New Global.System.Data.DataColumn("Era8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra8)
            Me.columnNen8 = New Global.System.Data.DataColumn("Nen8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen8)
            Me.columnTsuki8 = New Global.System.Data.DataColumn("Tsuki8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki8)
            Me.columnEra9 = New Global.System.Data.DataColumn("Era9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra9)
            Me.columnNen9 = New Global.System.Data.DataColumn("Nen9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen9)
            Me.columnTsuki9 = New Global.System.Data.DataColumn("Tsuki9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki9)
            Me.columnEra10 = New Global.System.Data.DataColumn("Era10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra10)
            Me.columnNen10 = New Global.System.Data.DataColumn("Nen10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen10)
            Me.columnTsuki10 = New Global.System.Data.DataColumn("Tsuki10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki10)
            Me.columnEra11 = New Global.System.Data.DataColumn("Era11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra11)
            Me.columnNen11 = New Global.System.Data.DataColumn("Nen11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen11)
            Me.columnTsuki11 = New Global.System.Data.DataColumn("Tsuki11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki11)
            Me.columnEra12 = New Global.System.Data.DataColumn("Era12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra12)
            Me.columnNen12 = New Global.System.Data.DataColumn("Nen12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen12)
            Me.columnTsuki12 = New Global.System.Data.DataColumn("Tsuki12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki12)
            Me.columnKessanTsukiKbn = New Global.System.Data.DataColumn("KessanTsukiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanTsukiKbn)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiBumonNinzuMensekiOutputHeaderRow() As C_ZaiBumonNinzuMensekiOutputHeaderRow
            Return CType(Me.NewRow,C_ZaiBumonNinzuMensekiOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiBumonNinzuMensekiOutputHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiBumonNinzuMensekiOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiBumonNinzuMensekiOutputHeaderRowChanged(Me, New C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonNinzuMensekiOutputHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiBumonNinzuMensekiOutputHeaderRowChanging(Me, New C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonNinzuMensekiOutputHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiBumonNinzuMensekiOutputHeaderRowDeleted(Me, New C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonNinzuMensekiOutputHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiBumonNinzuMensekiOutputHeaderRowDeleting(Me, New C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonNinzuMensekiOutputHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiBumonNinzuMensekiOutputHeaderRow(ByVal row As C_ZaiBumonNinzuMensekiOutputHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiBumonNinzuMensekiOutputHeaderData = New CZaiBumonNinzuMensekiOutputHeaderData()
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
            attribute2.FixedValue = "C_ZaiBumonNinzuMensekiOutputHeaderDataTable"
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
    Public Class C_ZaiBumonNinzuMensekiOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiBumonNinzuMensekiOutputHeader As C_ZaiBumonNinzuMensekiOutputHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiBumonNinzuMensekiOutputHeader = CType(Me.Table,C_ZaiBumonNinzuMensekiOutputHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen3() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki3() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era4() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen4() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki4() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era5() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen5() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki5() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era6() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen6() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki6() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era7() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen7() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki7() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era8() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen8() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki8() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era9() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen9() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki9() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era10() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen10() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki10() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era11() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen11() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki11() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era12() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Era12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Nen12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'Tsuki12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanTsukiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.KessanTsukiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.KessanTsukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanTsukiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.KessanTsukiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonNinzuMensekiOutputHeader' にある列 'KessanTsukiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.KessanTsukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra1Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen1Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki1Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra2Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen2Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki2Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra3Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen3Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki3Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra4Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen4Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki4Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra5Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen5Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki5Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra6Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen6Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki6Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra7Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen7Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki7Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra8Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen8Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki8Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra9Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen9Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki9Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra10Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen10Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki10Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra11Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen11Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki11Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra12Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Era12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen12Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Nen12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki12Null()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.Tsuki12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanTsukiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.KessanTsukiKbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanTsukiKbnNull()
            Me(Me.tableC_ZaiBumonNinzuMensekiOutputHeader.KessanTsukiKbnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiBumonNinzuMensekiOutputHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiBumonNinzuMensekiOutputHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiBumonNinzuMensekiOutputHeaderRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonNinzuMensekiOutputHeaderRowChangeEvent)
End Class
