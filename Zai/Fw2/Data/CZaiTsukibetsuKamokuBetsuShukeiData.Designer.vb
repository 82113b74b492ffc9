'------------------------------------------------------------------------------
' Typed DataSet CZaiTsukibetsuKamokuBetsuShukeiData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiTsukibetsuKamokuBetsuShukeiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiTsukibetsuKamokuBetsuShukeiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiTsukibetsuKamokuBetsuShukeiData"
    
    Private tableC_ZaiTsukibetsuKamokuBetsuShukei As C_ZaiTsukibetsuKamokuBetsuShukeiDataTable
    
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
            If (Not (ds.Tables("C_ZaiTsukibetsuKamokuBetsuShukei")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiTsukibetsuKamokuBetsuShukeiDataTable(ds.Tables("C_ZaiTsukibetsuKamokuBetsuShukei")))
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
    Public ReadOnly Property C_ZaiTsukibetsuKamokuBetsuShukei() As C_ZaiTsukibetsuKamokuBetsuShukeiDataTable
        Get
            Return Me.tableC_ZaiTsukibetsuKamokuBetsuShukei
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
        Dim cln As CZaiTsukibetsuKamokuBetsuShukeiData = CType(MyBase.Clone,CZaiTsukibetsuKamokuBetsuShukeiData)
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
            If (Not (ds.Tables("C_ZaiTsukibetsuKamokuBetsuShukei")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiTsukibetsuKamokuBetsuShukeiDataTable(ds.Tables("C_ZaiTsukibetsuKamokuBetsuShukei")))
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
        Me.tableC_ZaiTsukibetsuKamokuBetsuShukei = CType(MyBase.Tables("C_ZaiTsukibetsuKamokuBetsuShukei"),C_ZaiTsukibetsuKamokuBetsuShukeiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiTsukibetsuKamokuBetsuShukei) Is Nothing) Then
                Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiTsukibetsuKamokuBetsuShukeiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiTsukibetsuKamokuBetsuShukei = New C_ZaiTsukibetsuKamokuBetsuShukeiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiTsukibetsuKamokuBetsuShukei() As Boolean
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
        Dim ds As CZaiTsukibetsuKamokuBetsuShukeiData = New CZaiTsukibetsuKamokuBetsuShukeiData()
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
    Public Delegate Sub C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiTsukibetsuKamokuBetsuShukeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiTsukibetsuKamokuBetsuShukeiRow)
        
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnDenpyoCount As Global.System.Data.DataColumn
        
        Private columnKariHojoCount As Global.System.Data.DataColumn
        
        Private columnKashiHojoCount As Global.System.Data.DataColumn
        
        Private columnSoGokei As Global.System.Data.DataColumn
        
        Private columnKamoku1KariHassei As Global.System.Data.DataColumn
        
        Private columnKamoku1KashiHassei As Global.System.Data.DataColumn
        
        Private columnKamoku1Sogokei As Global.System.Data.DataColumn
        
        Private columnKamoku2KariHassei As Global.System.Data.DataColumn
        
        Private columnKamoku2KashiHassei As Global.System.Data.DataColumn
        
        Private columnKamoku2Sogokei As Global.System.Data.DataColumn
        
        Private columnKamoku3KariHassei As Global.System.Data.DataColumn
        
        Private columnKamoku3KashiHassei As Global.System.Data.DataColumn
        
        Private columnKamoku3Sogokei As Global.System.Data.DataColumn
        
        Private columnKamoku4KariHassei As Global.System.Data.DataColumn
        
        Private columnKamoku4KashiHassei As Global.System.Data.DataColumn
        
        Private columnKamoku4Sogokei As Global.System.Data.DataColumn
        
        Private columnKamoku5KariHassei As Global.System.Data.DataColumn
        
        Private columnKamoku5KashiHassei As Global.System.Data.DataColumn
        
        Private columnKamoku5Sogokei As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiTsukibetsuKamokuBetsuShukei"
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
        Public ReadOnly Property TsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku1KariHasseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku1KariHassei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku1KashiHasseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku1KashiHassei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku1SogokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku1Sogokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku2KariHasseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku2KariHassei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku2KashiHasseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku2KashiHassei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku2SogokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku2Sogokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku3KariHasseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku3KariHassei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku3KashiHasseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku3KashiHassei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku3SogokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku3Sogokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku4KariHasseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku4KariHassei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku4KashiHasseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku4KashiHassei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku4SogokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku4Sogokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku5KariHasseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku5KariHassei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku5KashiHasseiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku5KashiHassei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kamoku5SogokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamoku5Sogokei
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiTsukibetsuKamokuBetsuShukeiRow
            Get
                Return CType(Me.Rows(index),C_ZaiTsukibetsuKamokuBetsuShukeiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTsukibetsuKamokuBetsuShukeiRowChanging As C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTsukibetsuKamokuBetsuShukeiRowChanged As C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTsukibetsuKamokuBetsuShukeiRowDeleting As C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiTsukibetsuKamokuBetsuShukeiRowDeleted As C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiTsukibetsuKamokuBetsuShukeiRow(ByVal row As C_ZaiTsukibetsuKamokuBetsuShukeiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiTsukibetsuKamokuBetsuShukeiRow(ByVal Tsukisu As Integer, ByVal BumonNaibuID As Integer, ByVal DenpyoCount As Integer, ByVal KariHojoCount As Integer, ByVal KashiHojoCount As Integer, ByVal SoGokei As Decimal, ByVal Kamoku1KariHassei As Decimal, ByVal Kamoku1KashiHassei As Decimal, ByVal Kamoku1Sogokei As Decimal, ByVal Kamoku2KariHassei As Decimal, ByVal Kamoku2KashiHassei As Decimal, ByVal Kamoku2Sogokei As Decimal, ByVal Kamoku3KariHassei As Decimal, ByVal Kamoku3KashiHassei As Decimal, ByVal Kamoku3Sogokei As Decimal, ByVal Kamoku4KariHassei As Decimal, ByVal Kamoku4KashiHassei As Decimal, ByVal Kamoku4Sogokei As Decimal, ByVal Kamoku5KariHassei As Decimal, ByVal Kamoku5KashiHassei As Decimal, ByVal Kamoku5Sogokei As Decimal) As C_ZaiTsukibetsuKamokuBetsuShukeiRow
            Dim rowC_ZaiTsukibetsuKamokuBetsuShukeiRow As C_ZaiTsukibetsuKamokuBetsuShukeiRow = CType(Me.NewRow,C_ZaiTsukibetsuKamokuBetsuShukeiRow)
            Dim columnValuesArray() As Object = New Object() {Tsukisu, BumonNaibuID, DenpyoCount, KariHojoCount, KashiHojoCount, SoGokei, Kamoku1KariHassei, Kamoku1KashiHassei, Kamoku1Sogokei, Kamoku2KariHassei, Kamoku2KashiHassei, Kamoku2Sogokei, Kamoku3KariHassei, Kamoku3KashiHassei, Kamoku3Sogokei, Kamoku4KariHassei, Kamoku4KashiHassei, Kamoku4Sogokei, Kamoku5KariHassei, Kamoku5KashiHassei, Kamoku5Sogokei}
            rowC_ZaiTsukibetsuKamokuBetsuShukeiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiTsukibetsuKamokuBetsuShukeiRow)
            Return rowC_ZaiTsukibetsuKamokuBetsuShukeiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiTsukibetsuKamokuBetsuShukeiDataTable = CType(MyBase.Clone,C_ZaiTsukibetsuKamokuBetsuShukeiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiTsukibetsuKamokuBetsuShukeiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnDenpyoCount = MyBase.Columns("DenpyoCount")
            Me.columnKariHojoCount = MyBase.Columns("KariHojoCount")
            Me.columnKashiHojoCount = MyBase.Columns("KashiHojoCount")
            Me.columnSoGokei = MyBase.Columns("SoGokei")
            Me.columnKamoku1KariHassei = MyBase.Columns("Kamoku1KariHassei")
            Me.columnKamoku1KashiHassei = MyBase.Columns("Kamoku1KashiHassei")
            Me.columnKamoku1Sogokei = MyBase.Columns("Kamoku1Sogokei")
            Me.columnKamoku2KariHassei = MyBase.Columns("Kamoku2KariHassei")
            Me.columnKamoku2KashiHassei = MyBase.Columns("Kamoku2KashiHassei")
            Me.columnKamoku2Sogokei = MyBase.Columns("Kamoku2Sogokei")
            Me.columnKamoku3KariHassei = MyBase.Columns("Kamoku3KariHassei")
            Me.columnKamoku3KashiHassei = MyBase.Columns("Kamoku3KashiHassei")
            Me.columnKamoku3Sogokei = MyBase.Columns("Kamoku3Sogokei")
            Me.columnKamoku4KariHassei = MyBase.Columns("Kamoku4KariHassei")
            Me.columnKamoku4KashiHassei = MyBase.Columns("Kamoku4KashiHassei")
            Me.columnKamoku4Sogokei = MyBase.Columns("Kamoku4Sogokei")
            Me.columnKamoku5KariHassei = MyBase.Columns("Kamoku5KariHassei")
            Me.columnKamoku5KashiHassei = MyBase.Columns("Kamoku5KashiHassei")
            Me.columnKamoku5Sogokei = MyBase.Columns("Kamoku5Sogokei")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnDenpyoCount = New Global.System.Data.DataColumn("DenpyoCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoCount)
            Me.columnKariHojoCount = New Global.System.Data.DataColumn("KariHojoCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoCount)
            Me.columnKashiHojoCount = New Global.System.Data.DataColumn("KashiHojoCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoCount)
            Me.columnSoGokei = New Global.System.Data.DataColumn("SoGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoGokei)
            Me.columnKamoku1KariHassei = New Global.System.Data.DataColumn("Kamoku1KariHassei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku1KariHassei)
            Me.columnKamoku1KashiHassei = New Global.System.Data.DataColumn("Kamoku1KashiHassei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku1KashiHassei)
            Me.columnKamoku1Sogokei = New Global.System.Data.DataColumn("Kamoku1Sogokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku1Sogokei)
            Me.columnKamoku2KariHassei = New Global.System.Data.DataColumn("Kamoku2KariHassei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku2KariHassei)
            Me.columnKamoku2KashiHassei = New Global.System.Data.DataColumn("Kamoku2KashiHassei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku2KashiHassei)
            Me.columnKamoku2Sogokei = New Global.System.Data.DataColumn("Kamoku2Sogokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku2Sogokei)
            Me.columnKamoku3KariHassei = New Global.System.Data.DataColumn("Kamoku3KariHassei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku3KariHassei)
            Me.columnKamoku3KashiHassei = New Global.System.Data.DataColumn("Kamoku3KashiHassei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku3KashiHassei)
            Me.columnKamoku3Sogokei = New Global.System.Data.DataColumn("Kamoku3Sogokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku3Sogokei)
            Me.columnKamoku4KariHassei = New Global.System.Data.DataColumn("Kamoku4KariHassei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku4KariHassei)
            Me.columnKamoku4KashiHassei = New Global.System.Data.DataColumn("Kamoku4KashiHassei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku4KashiHassei)
            Me.columnKamoku4Sogokei = New Global.System.Data.DataColumn("Kamoku4Sogokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku4Sogokei)
            Me.columnKamoku5KariHassei = New Global.System.Data.DataColumn("Kamoku5KariHassei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku5KariHassei)
            Me.columnKamoku5KashiHassei = New Global.System.Data.DataColumn("Kamoku5KashiHassei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku5KashiHassei)
            Me.columnKamoku5Sogokei = New Global.System.Data.DataColumn("Kamoku5Sogokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamoku5Sogokei)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiTsukibetsuKamokuBetsuShukeiRow() As C_ZaiTsukibetsuKamokuBetsuShukeiRow
            Return CType(Me.NewRow,C_ZaiTsukibetsuKamokuBetsuShukeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiTsukibetsuKamokuBetsuShukeiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiTsukibetsuKamokuBetsuShukeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiTsukibetsuKamokuBetsuShukeiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiTsukibetsuKamokuBetsuShukeiRowChanged(Me, New C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEvent(CType(e.Row,C_ZaiTsukibetsuKamokuBetsuShukeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiTsukibetsuKamokuBetsuShukeiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiTsukibetsuKamokuBetsuShukeiRowChanging(Me, New C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEvent(CType(e.Row,C_ZaiTsukibetsuKamokuBetsuShukeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiTsukibetsuKamokuBetsuShukeiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiTsukibetsuKamokuBetsuShukeiRowDeleted(Me, New C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEvent(CType(e.Row,C_ZaiTsukibetsuKamokuBetsuShukeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiTsukibetsuKamokuBetsuShukeiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiTsukibetsuKamokuBetsuShukeiRowDeleting(Me, New C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEvent(CType(e.Row,C_ZaiTsukibetsuKamokuBetsuShukeiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiTsukibetsuKamokuBetsuShukeiRow(ByVal row As C_ZaiTsukibetsuKamokuBetsuShukeiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiTsukibetsuKamokuBetsuShukeiData = New CZaiTsukibetsuKamokuBetsuShukeiData()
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
            attribute2.FixedValue = "C_ZaiTsukibetsuKamokuBetsuShukeiDataTable"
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
    Partial Public Class C_ZaiTsukibetsuKamokuBetsuShukeiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiTsukibetsuKamokuBetsuShukei As C_ZaiTsukibetsuKamokuBetsuShukeiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiTsukibetsuKamokuBetsuShukei = CType(Me.Table,C_ZaiTsukibetsuKamokuBetsuShukeiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsukisu() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.TsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Tsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.BumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.BumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'BumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoCount() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.DenpyoCountColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.DenpyoCountColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoCount() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.DenpyoCountColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'DenpyoCount' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.DenpyoCountColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCount() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KariHojoCountColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KariHojoCountColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoCount() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KariHojoCountColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'KariHojoCount' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KariHojoCountColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCount() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCountColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCountColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoCount() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCountColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'KashiHojoCount' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCountColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSoGokei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.SoGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.SoGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SoGokei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.SoGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'SoGokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.SoGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku1KariHassei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KariHasseiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KariHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku1KariHassei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KariHasseiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku1KariHassei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KariHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku1KashiHassei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KashiHasseiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KashiHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku1KashiHassei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KashiHasseiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku1KashiHassei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KashiHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku1Sogokei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1SogokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1SogokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku1Sogokei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1SogokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku1Sogokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1SogokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku2KariHassei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KariHasseiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KariHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku2KariHassei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KariHasseiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku2KariHassei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KariHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku2KashiHassei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KashiHasseiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KashiHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku2KashiHassei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KashiHasseiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku2KashiHassei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KashiHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku2Sogokei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2SogokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2SogokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku2Sogokei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2SogokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku2Sogokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2SogokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku3KariHassei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KariHasseiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KariHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku3KariHassei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KariHasseiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku3KariHassei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KariHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku3KashiHassei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KashiHasseiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KashiHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku3KashiHassei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KashiHasseiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku3KashiHassei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KashiHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku3Sogokei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3SogokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3SogokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku3Sogokei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3SogokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku3Sogokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3SogokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku4KariHassei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KariHasseiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KariHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku4KariHassei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KariHasseiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku4KariHassei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KariHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku4KashiHassei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KashiHasseiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KashiHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku4KashiHassei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KashiHasseiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku4KashiHassei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KashiHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku4Sogokei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4SogokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4SogokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku4Sogokei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4SogokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku4Sogokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4SogokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku5KariHassei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KariHasseiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KariHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku5KariHassei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KariHasseiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku5KariHassei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KariHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku5KashiHassei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KashiHasseiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KashiHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku5KashiHassei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KashiHasseiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku5KashiHassei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KashiHasseiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamoku5Sogokei() As Object
            Get
                Return Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5SogokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5SogokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kamoku5Sogokei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5SogokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTsukibetsuKamokuBetsuShukei' にある列 'Kamoku5Sogokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5SogokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.TsukisuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukisuNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.TsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.BumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNaibuIDNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.BumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoCountNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.DenpyoCountColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoCountNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.DenpyoCountColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoCountNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KariHojoCountColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoCountNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KariHojoCountColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoCountNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCountColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoCountNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCountColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.SoGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoGokeiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.SoGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku1KariHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KariHasseiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku1KariHasseiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KariHasseiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku1KashiHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KashiHasseiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku1KashiHasseiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KashiHasseiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku1SogokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1SogokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku1SogokeiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku1SogokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku2KariHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KariHasseiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku2KariHasseiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KariHasseiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku2KashiHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KashiHasseiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku2KashiHasseiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KashiHasseiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku2SogokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2SogokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku2SogokeiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku2SogokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku3KariHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KariHasseiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku3KariHasseiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KariHasseiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku3KashiHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KashiHasseiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku3KashiHasseiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KashiHasseiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku3SogokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3SogokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku3SogokeiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku3SogokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku4KariHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KariHasseiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku4KariHasseiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KariHasseiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku4KashiHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KashiHasseiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku4KashiHasseiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KashiHasseiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku4SogokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4SogokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku4SogokeiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku4SogokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku5KariHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KariHasseiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku5KariHasseiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KariHasseiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku5KashiHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KashiHasseiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku5KashiHasseiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KashiHasseiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamoku5SogokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5SogokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamoku5SogokeiNull()
            Me(Me.tableC_ZaiTsukibetsuKamokuBetsuShukei.Kamoku5SogokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiTsukibetsuKamokuBetsuShukeiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiTsukibetsuKamokuBetsuShukeiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiTsukibetsuKamokuBetsuShukeiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiTsukibetsuKamokuBetsuShukeiRow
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
