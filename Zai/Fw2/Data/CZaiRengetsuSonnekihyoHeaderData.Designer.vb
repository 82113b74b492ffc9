Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.Library


<Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("CZaiRengetsuSonnekihyoHeaderData"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiRengetsuSonnekihyoHeaderData
    Inherits DataSet
    
    Public Const TypeDataSetId As String = "CZaiRengetsuSonnekihyoHeaderData"
    
    Private tableC_ZaiRengetsuSonnekihyoHeader As C_ZaiRengetsuSonnekihyoHeaderDataTable
    
    Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("C_ZaiRengetsuSonnekihyoHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiRengetsuSonnekihyoHeaderDataTable(ds.Tables("C_ZaiRengetsuSonnekihyoHeader")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property C_ZaiRengetsuSonnekihyoHeader() As C_ZaiRengetsuSonnekihyoHeaderDataTable
        Get
            Return Me.tableC_ZaiRengetsuSonnekihyoHeader
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiRengetsuSonnekihyoHeaderData = CType(MyBase.Clone,CZaiRengetsuSonnekihyoHeaderData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiRengetsuSonnekihyoHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiRengetsuSonnekihyoHeaderDataTable(ds.Tables("C_ZaiRengetsuSonnekihyoHeader")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableC_ZaiRengetsuSonnekihyoHeader = CType(MyBase.Tables("C_ZaiRengetsuSonnekihyoHeader"),C_ZaiRengetsuSonnekihyoHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiRengetsuSonnekihyoHeader) Is Nothing) Then
                Me.tableC_ZaiRengetsuSonnekihyoHeader.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = CZaiRengetsuSonnekihyoHeaderData.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiRengetsuSonnekihyoHeader = New C_ZaiRengetsuSonnekihyoHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiRengetsuSonnekihyoHeader)
        Me.CaseSensitive = true
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiRengetsuSonnekihyoHeader() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CZaiRengetsuSonnekihyoHeaderData = New CZaiRengetsuSonnekihyoHeaderData()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiRengetsuSonnekihyoHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiRengetsuSonnekihyoHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiRengetsuSonnekihyoHeaderDataTable
        Inherits TypedTableBase(Of C_ZaiRengetsuSonnekihyoHeaderRow)
        
        Private columnKomonsakiID As DataColumn
        
        Private columnKomonsakiName As DataColumn
        
        Private columnYosanKbn As DataColumn
        
        Private columnFromJigyoNendoEra As DataColumn
        
        Private columnFromJigyoNendoYY As DataColumn
        
        Private columnFromJigyoNendoMM As DataColumn
        
        Private columnFromJigyoNendoDD As DataColumn
        
        Private columnToJigyoNendoEra As DataColumn
        
        Private columnToJigyoNendoYY As DataColumn
        
        Private columnToJigyoNendoMM As DataColumn
        
        Private columnToJigyoNendoDD As DataColumn
        
        Private columnTeishutsuEra As DataColumn
        
        Private columnTeishutsuNen As DataColumn
        
        Private columnTeishutsuTsuki As DataColumn
        
        Private columnTsukisu As DataColumn
        
        Private columnEra1 As DataColumn
        
        Private columnNen1 As DataColumn
        
        Private columnTsuki1 As DataColumn
        
        Private columnEra2 As DataColumn
        
        Private columnNen2 As DataColumn
        
        Private columnTsuki2 As DataColumn
        
        Private columnEra3 As DataColumn
        
        Private columnNen3 As DataColumn
        
        Private columnTsuki3 As DataColumn
        
        Private columnEra4 As DataColumn
        
        Private columnNen4 As DataColumn
        
        Private columnTsuki4 As DataColumn
        
        Private columnEra5 As DataColumn
        
        Private columnNen5 As DataColumn
        
        Private columnTsuki5 As DataColumn
        
        Private columnEra6 As DataColumn
        
        Private columnNen6 As DataColumn
        
        Private columnTsuki6 As DataColumn
        
        Private columnEra7 As DataColumn
        
        Private columnNen7 As DataColumn
        
        Private columnTsuki7 As DataColumn
        
        Private columnEra8 As DataColumn
        
        Private columnNen8 As DataColumn
        
        Private columnTsuki8 As DataColumn
        
        Private columnEra9 As DataColumn
        
        Private columnNen9 As DataColumn
        
        Private columnTsuki9 As DataColumn
        
        Private columnEra10 As DataColumn
        
        Private columnNen10 As DataColumn
        
        Private columnTsuki10 As DataColumn
        
        Private columnEra11 As DataColumn
        
        Private columnNen11 As DataColumn
        
        Private columnTsuki11 As DataColumn
        
        Private columnEra12 As DataColumn
        
        Private columnNen12 As DataColumn
        
        Private columnTsuki12 As DataColumn
        
        Private columnKessanKbn As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiRengetsuSonnekihyoHeader"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiIDColumn() As DataColumn
            Get
                Return Me.columnKomonsakiID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiNameColumn() As DataColumn
            Get
                Return Me.columnKomonsakiName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosanKbnColumn() As DataColumn
            Get
                Return Me.columnYosanKbn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoEraColumn() As DataColumn
            Get
                Return Me.columnFromJigyoNendoEra
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoYYColumn() As DataColumn
            Get
                Return Me.columnFromJigyoNendoYY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoMMColumn() As DataColumn
            Get
                Return Me.columnFromJigyoNendoMM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoDDColumn() As DataColumn
            Get
                Return Me.columnFromJigyoNendoDD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoEraColumn() As DataColumn
            Get
                Return Me.columnToJigyoNendoEra
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoYYColumn() As DataColumn
            Get
                Return Me.columnToJigyoNendoYY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoMMColumn() As DataColumn
            Get
                Return Me.columnToJigyoNendoMM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoDDColumn() As DataColumn
            Get
                Return Me.columnToJigyoNendoDD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuEraColumn() As DataColumn
            Get
                Return Me.columnTeishutsuEra
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuNenColumn() As DataColumn
            Get
                Return Me.columnTeishutsuNen
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuTsukiColumn() As DataColumn
            Get
                Return Me.columnTeishutsuTsuki
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukisuColumn() As DataColumn
            Get
                Return Me.columnTsukisu
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era1Column() As DataColumn
            Get
                Return Me.columnEra1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen1Column() As DataColumn
            Get
                Return Me.columnNen1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki1Column() As DataColumn
            Get
                Return Me.columnTsuki1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era2Column() As DataColumn
            Get
                Return Me.columnEra2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen2Column() As DataColumn
            Get
                Return Me.columnNen2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki2Column() As DataColumn
            Get
                Return Me.columnTsuki2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era3Column() As DataColumn
            Get
                Return Me.columnEra3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen3Column() As DataColumn
            Get
                Return Me.columnNen3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki3Column() As DataColumn
            Get
                Return Me.columnTsuki3
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era4Column() As DataColumn
            Get
                Return Me.columnEra4
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen4Column() As DataColumn
            Get
                Return Me.columnNen4
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki4Column() As DataColumn
            Get
                Return Me.columnTsuki4
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era5Column() As DataColumn
            Get
                Return Me.columnEra5
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen5Column() As DataColumn
            Get
                Return Me.columnNen5
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki5Column() As DataColumn
            Get
                Return Me.columnTsuki5
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era6Column() As DataColumn
            Get
                Return Me.columnEra6
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen6Column() As DataColumn
            Get
                Return Me.columnNen6
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki6Column() As DataColumn
            Get
                Return Me.columnTsuki6
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era7Column() As DataColumn
            Get
                Return Me.columnEra7
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen7Column() As DataColumn
            Get
                Return Me.columnNen7
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki7Column() As DataColumn
            Get
                Return Me.columnTsuki7
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era8Column() As DataColumn
            Get
                Return Me.columnEra8
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen8Column() As DataColumn
            Get
                Return Me.columnNen8
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki8Column() As DataColumn
            Get
                Return Me.columnTsuki8
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era9Column() As DataColumn
            Get
                Return Me.columnEra9
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen9Column() As DataColumn
            Get
                Return Me.columnNen9
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki9Column() As DataColumn
            Get
                Return Me.columnTsuki9
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era10Column() As DataColumn
            Get
                Return Me.columnEra10
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen10Column() As DataColumn
            Get
                Return Me.columnNen10
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki10Column() As DataColumn
            Get
                Return Me.columnTsuki10
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era11Column() As DataColumn
            Get
                Return Me.columnEra11
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen11Column() As DataColumn
            Get
                Return Me.columnNen11
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki11Column() As DataColumn
            Get
                Return Me.columnTsuki11
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era12Column() As DataColumn
            Get
                Return Me.columnEra12
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen12Column() As DataColumn
            Get
                Return Me.columnNen12
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki12Column() As DataColumn
            Get
                Return Me.columnTsuki12
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKbnColumn() As DataColumn
            Get
                Return Me.columnKessanKbn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiRengetsuSonnekihyoHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiRengetsuSonnekihyoHeaderRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekihyoHeaderRowChanging As C_ZaiRengetsuSonnekihyoHeaderRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekihyoHeaderRowChanged As C_ZaiRengetsuSonnekihyoHeaderRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekihyoHeaderRowDeleting As C_ZaiRengetsuSonnekihyoHeaderRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiRengetsuSonnekihyoHeaderRowDeleted As C_ZaiRengetsuSonnekihyoHeaderRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiRengetsuSonnekihyoHeaderRow(ByVal row As C_ZaiRengetsuSonnekihyoHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiRengetsuSonnekihyoHeaderRow( _
                    ByVal KomonsakiID As String,  _
                    ByVal KomonsakiName As String,  _
                    ByVal YosanKbn As String,  _
                    ByVal FromJigyoNendoEra As String,  _
                    ByVal FromJigyoNendoYY As Integer,  _
                    ByVal FromJigyoNendoMM As Integer,  _
                    ByVal FromJigyoNendoDD As Integer,  _
                    ByVal ToJigyoNendoEra As String,  _
                    ByVal ToJigyoNendoYY As Integer,  _
                    ByVal ToJigyoNendoMM As Integer,  _
                    ByVal ToJigyoNendoDD As Integer,  _
                    ByVal TeishutsuEra As String,  _
                    ByVal TeishutsuNen As Integer,  _
                    ByVal TeishutsuTsuki As Integer,  _
                    ByVal Tsukisu As String,  _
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
                    ByVal KessanKbn As String) As C_ZaiRengetsuSonnekihyoHeaderRow
            Dim rowC_ZaiRengetsuSonnekihyoHeaderRow As C_ZaiRengetsuSonnekihyoHeaderRow = CType(Me.NewRow,C_ZaiRengetsuSonnekihyoHeaderRow)
            Dim columnValuesArray() As Object = New Object() {KomonsakiID, KomonsakiName, YosanKbn, FromJigyoNendoEra, FromJigyoNendoYY, FromJigyoNendoMM, FromJigyoNendoDD, ToJigyoNendoEra, ToJigyoNendoYY, ToJigyoNendoMM, ToJigyoNendoDD, TeishutsuEra, TeishutsuNen, TeishutsuTsuki, Tsukisu, Era1, Nen1, Tsuki1, Era2, Nen2, Tsuki2, Era3, Nen3, Tsuki3, Era4, Nen4, Tsuki4, Era5, Nen5, Tsuki5, Era6, Nen6, Tsuki6, Era7, Nen7, Tsuki7, Era8, Nen8, Tsuki8, Era9, Nen9, Tsuki9, Era10, Nen10, Tsuki10, Era11, Nen11, Tsuki11, Era12, Nen12, Tsuki12, KessanKbn}
            rowC_ZaiRengetsuSonnekihyoHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiRengetsuSonnekihyoHeaderRow)
            Return rowC_ZaiRengetsuSonnekihyoHeaderRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiRengetsuSonnekihyoHeaderDataTable = CType(MyBase.Clone,C_ZaiRengetsuSonnekihyoHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiRengetsuSonnekihyoHeaderDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKomonsakiID = MyBase.Columns("KomonsakiID")
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnYosanKbn = MyBase.Columns("YosanKbn")
            Me.columnFromJigyoNendoEra = MyBase.Columns("FromJigyoNendoEra")
            Me.columnFromJigyoNendoYY = MyBase.Columns("FromJigyoNendoYY")
            Me.columnFromJigyoNendoMM = MyBase.Columns("FromJigyoNendoMM")
            Me.columnFromJigyoNendoDD = MyBase.Columns("FromJigyoNendoDD")
            Me.columnToJigyoNendoEra = MyBase.Columns("ToJigyoNendoEra")
            Me.columnToJigyoNendoYY = MyBase.Columns("ToJigyoNendoYY")
            Me.columnToJigyoNendoMM = MyBase.Columns("ToJigyoNendoMM")
            Me.columnToJigyoNendoDD = MyBase.Columns("ToJigyoNendoDD")
            Me.columnTeishutsuEra = MyBase.Columns("TeishutsuEra")
            Me.columnTeishutsuNen = MyBase.Columns("TeishutsuNen")
            Me.columnTeishutsuTsuki = MyBase.Columns("TeishutsuTsuki")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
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
            Me.columnKessanKbn = MyBase.Columns("KessanKbn")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKomonsakiID = New DataColumn("KomonsakiID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiID)
            Me.columnKomonsakiName = New DataColumn("KomonsakiName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiName)
            Me.columnYosanKbn = New DataColumn("YosanKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanKbn)
            Me.columnFromJigyoNendoEra = New DataColumn("FromJigyoNendoEra", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoEra)
            Me.columnFromJigyoNendoYY = New DataColumn("FromJigyoNendoYY", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoYY)
            Me.columnFromJigyoNendoMM = New DataColumn("FromJigyoNendoMM", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoMM)
            Me.columnFromJigyoNendoDD = New DataColumn("FromJigyoNendoDD", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoDD)
            Me.columnToJigyoNendoEra = New DataColumn("ToJigyoNendoEra", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoEra)
            Me.columnToJigyoNendoYY = New DataColumn("ToJigyoNendoYY", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoYY)
            Me.columnToJigyoNendoMM = New DataColumn("ToJigyoNendoMM", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoMM)
            Me.columnToJigyoNendoDD = New DataColumn("ToJigyoNendoDD", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoDD)
            Me.columnTeishutsuEra = New DataColumn("TeishutsuEra", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuEra)
            Me.columnTeishutsuNen = New DataColumn("TeishutsuNen", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuNen)
            Me.columnTeishutsuTsuki = New DataColumn("TeishutsuTsuki", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuTsuki)
            Me.columnTsukisu = New DataColumn("Tsukisu", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnEra1 = New DataColumn("Era1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra1)
            Me.columnNen1 = New DataColumn("Nen1", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen1)
            Me.columnTsuki1 = New DataColumn("Tsuki1", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki1)
            Me.columnEra2 = New DataColumn("Era2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra2)
            Me.columnNen2 = New DataColumn("Nen2", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen2)
            Me.columnTsuki2 = New DataColumn("Tsuki2", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki2)
            Me.columnEra3 = New DataColumn("Era3", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra3)
            Me.columnNen3 = New DataColumn("Nen3", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen3)
            Me.columnTsuki3 = New DataColumn("Tsuki3", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki3)
            Me.columnEra4 = New DataColumn("Era4", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra4)
            Me.columnNen4 = New DataColumn("Nen4", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen4)
            Me.columnTsuki4 = New DataColumn("Tsuki4", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki4)
            Me.columnEra5 = New DataColumn("Era5", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra5)
            Me.columnNen5 = New DataColumn("Nen5", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen5)
            Me.columnTsuki5 = New DataColumn("Tsuki5", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki5)
            Me.columnEra6 = New DataColumn("Era6", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra6)
            Me.columnNen6 = New DataColumn("Nen6", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen6)
            Me.columnTsuki6 = New DataColumn("Tsuki6", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki6)
            Me.columnEra7 = New DataColumn("Era7", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra7)
            Me.columnNen7 = New DataColumn("Nen7", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen7)
            Me.columnTsuki7 = New DataColumn("Tsuki7", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki7)
            Me.columnEra8 = New DataColumn("Era8", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra8)
            Me.columnNen8 = New DataColumn("Nen8", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen8)
            Me.columnTsuki8 = New DataColumn("Tsuki8", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki8)
            Me.columnEra9 = New DataColumn("Era9", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra9)
            Me.columnNen9 = New DataColumn("Nen9", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen9)
            Me.columnTsuki9 = New DataColumn("Tsuki9", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki9)
            Me.columnEra10 = New DataColumn("Era10", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra10)
            Me.columnNen10 = New DataColumn("Nen10", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen10)
            Me.columnTsuki10 = New DataColumn("Tsuki10", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki10)
            Me.columnEra11 = New DataColumn("Era11", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra11)
            Me.columnNen11 = New DataColumn("Nen11", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen11)
            Me.columnTsuki11 = New DataColumn("Tsuki11", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki11)
            Me.columnEra12 = New DataColumn("Era12", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEra12)
            Me.columnNen12 = New DataColumn("Nen12", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNen12)
            Me.columnTsuki12 = New DataColumn("Tsuki12", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki12)
            Me.columnKessanKbn = New DataColumn("KessanKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbn)
            Me.CaseSensitive = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiRengetsuSonnekihyoHeaderRow() As C_ZaiRengetsuSonnekihyoHeaderRow
            Return CType(Me.NewRow,C_ZaiRengetsuSonnekihyoHeaderRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiRengetsuSonnekihyoHeaderRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiRengetsuSonnekihyoHeaderRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiRengetsuSonnekihyoHeaderRowChanged(Me, New C_ZaiRengetsuSonnekihyoHeaderRowChangeEvent(CType(e.Row,C_ZaiRengetsuSonnekihyoHeaderRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiRengetsuSonnekihyoHeaderRowChanging(Me, New C_ZaiRengetsuSonnekihyoHeaderRowChangeEvent(CType(e.Row,C_ZaiRengetsuSonnekihyoHeaderRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiRengetsuSonnekihyoHeaderRowDeleted(Me, New C_ZaiRengetsuSonnekihyoHeaderRowChangeEvent(CType(e.Row,C_ZaiRengetsuSonnekihyoHeaderRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiRengetsuSonnekihyoHeaderRowDeleting(Me, New C_ZaiRengetsuSonnekihyoHeaderRowChangeEvent(CType(e.Row,C_ZaiRengetsuSonnekihyoHeaderRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiRengetsuSonnekihyoHeaderRow(ByVal row As C_ZaiRengetsuSonnekihyoHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiRengetsuSonnekihyoHeaderData = New CZaiRengetsuSonnekihyoHeaderData()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiRengetsuSonnekihyoHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    Public Class C_ZaiRengetsuSonnekihyoHeaderRow
        Inherits DataRow
        
        Private tableC_ZaiRengetsuSonnekihyoHeader As C_ZaiRengetsuSonnekihyoHeaderDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiRengetsuSonnekihyoHeader = CType(Me.Table,C_ZaiRengetsuSonnekihyoHeaderDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiID() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'KomonsakiID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiName() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'KomonsakiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.YosanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.YosanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosanKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.YosanKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'YosanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.YosanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoEra() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoEra() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoEraColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'FromJigyoNendoEra' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoYY() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoYY() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoYYColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'FromJigyoNendoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoMM() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoMM() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoMMColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'FromJigyoNendoMM' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoDD() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoDD() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoDDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'FromJigyoNendoDD' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoEra() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoEra() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoEraColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'ToJigyoNendoEra' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoYY() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoYY() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoYYColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'ToJigyoNendoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoMM() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoMM() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoMMColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'ToJigyoNendoMM' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoDD() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoDD() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoDDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'ToJigyoNendoDD' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuEra() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuEra() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuEraColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'TeishutsuEra' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuNen() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuNen() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuNenColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'TeishutsuNen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuTsuki() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuTsukiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'TeishutsuTsuki' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsukisu() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TsukisuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra1() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen1() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen1() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki1() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki1() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra2() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen2() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki2() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra3() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen3() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen3() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki3() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki3() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra4() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era4() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen4() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen4() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki4() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki4() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra5() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era5() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era5Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen5() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen5() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen5Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki5() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki5() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra6() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era6() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era6Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen6() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen6() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen6Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki6() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki6() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra7() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era7() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era7Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen7() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen7() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen7Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki7() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki7() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra8() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era8() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era8Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen8() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen8() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen8Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki8() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki8() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra9() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era9() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era9Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen9() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen9() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen9Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki9() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki9() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra10() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era10() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era10Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen10() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen10() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen10Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki10() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki10() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra11() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era11() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era11Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen11() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen11() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen11Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki11() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki11() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra12() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era12() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Era12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era12Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen12() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen12() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Nen12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen12Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki12() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki12() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'Tsuki12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KessanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KessanKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekihyoHeader' にある列 'KessanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiIDColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiIDNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiNameColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiNameNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KomonsakiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.YosanKbnColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosanKbnNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.YosanKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoEraColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoEraNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoEraColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoYYColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoYYNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoYYColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoMMColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoMMNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoMMColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoDDColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoDDNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.FromJigyoNendoDDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoEraColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoEraNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoEraColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoYYColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoYYNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoYYColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoMMColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoMMNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoMMColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoDDColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoDDNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.ToJigyoNendoDDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuEraColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuEraNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuEraColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuNenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuNenColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuNenNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuNenColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuTsukiColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuTsukiNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TeishutsuTsukiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.TsukisuColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukisuNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.TsukisuColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era1Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra1Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era1Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen1Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen1Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen1Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki1Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki1Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki1Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era2Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra2Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era2Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen2Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen2Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen2Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki2Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki2Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki2Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era3Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra3Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era3Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen3Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen3Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen3Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki3Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki3Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki3Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era4Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra4Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era4Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen4Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen4Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen4Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki4Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki4Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki4Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era5Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra5Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era5Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen5Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen5Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen5Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki5Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki5Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki5Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era6Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra6Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era6Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen6Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen6Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen6Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki6Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki6Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki6Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era7Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra7Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era7Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen7Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen7Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen7Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki7Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki7Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki7Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era8Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra8Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era8Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen8Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen8Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen8Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki8Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki8Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki8Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era9Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra9Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen9Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen9Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki9Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki9Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era10Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra10Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen10Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen10Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki10Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki10Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era11Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra11Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen11Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen11Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki11Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki11Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEra12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era12Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEra12Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Era12Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNen12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen12Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNen12Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Nen12Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki12Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki12Null()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.Tsuki12Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiRengetsuSonnekihyoHeader.KessanKbnColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNull()
            Me(Me.tableC_ZaiRengetsuSonnekihyoHeader.KessanKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiRengetsuSonnekihyoHeaderRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As C_ZaiRengetsuSonnekihyoHeaderRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiRengetsuSonnekihyoHeaderRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiRengetsuSonnekihyoHeaderRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
