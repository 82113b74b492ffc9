'------------------------------------------------------------------------------
' Typed DataSet CZaiCfBunsekiHyoXlsOutputData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCfBunsekiHyoXlsOutputData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiCfBunsekiHyoXlsOutputData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCfBunsekiHyoXlsOutputData"
    
    Private tableC_ZaiCfBunsekiHyoXlsOutputData As C_ZaiCfBunsekiHyoXlsOutputDataDataTable
    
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
            If (Not (ds.Tables("C_ZaiCfBunsekiHyoXlsOutputData")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCfBunsekiHyoXlsOutputDataDataTable(ds.Tables("C_ZaiCfBunsekiHyoXlsOutputData")))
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
    Public ReadOnly Property C_ZaiCfBunsekiHyoXlsOutputData() As C_ZaiCfBunsekiHyoXlsOutputDataDataTable
        Get
            Return Me.tableC_ZaiCfBunsekiHyoXlsOutputData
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
        Dim cln As CZaiCfBunsekiHyoXlsOutputData = CType(MyBase.Clone,CZaiCfBunsekiHyoXlsOutputData)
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
            If (Not (ds.Tables("C_ZaiCfBunsekiHyoXlsOutputData")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCfBunsekiHyoXlsOutputDataDataTable(ds.Tables("C_ZaiCfBunsekiHyoXlsOutputData")))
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
        Me.tableC_ZaiCfBunsekiHyoXlsOutputData = CType(MyBase.Tables("C_ZaiCfBunsekiHyoXlsOutputData"),C_ZaiCfBunsekiHyoXlsOutputDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiCfBunsekiHyoXlsOutputData) Is Nothing) Then
                Me.tableC_ZaiCfBunsekiHyoXlsOutputData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiCfBunsekiHyoXlsOutputData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiCfBunsekiHyoXlsOutputData = New C_ZaiCfBunsekiHyoXlsOutputDataDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiCfBunsekiHyoXlsOutputData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiCfBunsekiHyoXlsOutputData() As Boolean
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
        Dim ds As CZaiCfBunsekiHyoXlsOutputData = New CZaiCfBunsekiHyoXlsOutputData()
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
    Public Delegate Sub C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiCfBunsekiHyoXlsOutputDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiCfBunsekiHyoXlsOutputDataRow)
        
        Private columnFromKeisanKikanGGG As Global.System.Data.DataColumn
        
        Private columnFromKeisanKikanYY As Global.System.Data.DataColumn
        
        Private columnFromKeisanKikanMM As Global.System.Data.DataColumn
        
        Private columnFromKeisanKikanDD As Global.System.Data.DataColumn
        
        Private columnToKeisanKikanGGG As Global.System.Data.DataColumn
        
        Private columnToKeisanKikanYY As Global.System.Data.DataColumn
        
        Private columnToKeisanKikanMM As Global.System.Data.DataColumn
        
        Private columnToKeisanKikanDD As Global.System.Data.DataColumn
        
        Private columnFromZenkiKikanGGG As Global.System.Data.DataColumn
        
        Private columnFromZenkiKikanYY As Global.System.Data.DataColumn
        
        Private columnFromZenkiKikanMM As Global.System.Data.DataColumn
        
        Private columnFromZenkiKikanDD As Global.System.Data.DataColumn
        
        Private columnToZenkiKikanGGG As Global.System.Data.DataColumn
        
        Private columnToZenkiKikanYY As Global.System.Data.DataColumn
        
        Private columnToZenkiKikanMM As Global.System.Data.DataColumn
        
        Private columnToZenkiKikanDD As Global.System.Data.DataColumn
        
        Private columnFromZenzenkiKikanGGG As Global.System.Data.DataColumn
        
        Private columnFromZenzenkiKikanYY As Global.System.Data.DataColumn
        
        Private columnFromZenzenkiKikanMM As Global.System.Data.DataColumn
        
        Private columnFromZenzenkiKikanDD As Global.System.Data.DataColumn
        
        Private columnToZenzenkiKikanGGG As Global.System.Data.DataColumn
        
        Private columnToZenzenkiKikanYY As Global.System.Data.DataColumn
        
        Private columnToZenzenkiKikanMM As Global.System.Data.DataColumn
        
        Private columnToZenzenkiKikanDD As Global.System.Data.DataColumn
        
        Private columnTokiEigyokatsudoCF As Global.System.Data.DataColumn
        
        Private columnTokiToshikatsudoCF As Global.System.Data.DataColumn
        
        Private columnTokiZaimukatsudoCF As Global.System.Data.DataColumn
        
        Private columnTokiGenkinYokinZokagaku As Global.System.Data.DataColumn
        
        Private columnTokiGenkinYokinKishuZandaka As Global.System.Data.DataColumn
        
        Private columnZenkiEigyokatsudoCF As Global.System.Data.DataColumn
        
        Private columnZenkiToshikatsudoCF As Global.System.Data.DataColumn
        
        Private columnZenkiZaimukatsudoCF As Global.System.Data.DataColumn
        
        Private columnZenkiGenkinYokinZokagaku As Global.System.Data.DataColumn
        
        Private columnZenkiGenkinYokinKishuZandaka As Global.System.Data.DataColumn
        
        Private columnZenzenkiEigyokatsudoCF As Global.System.Data.DataColumn
        
        Private columnZenzenkiToshikatsudoCF As Global.System.Data.DataColumn
        
        Private columnZenzenkiZaimukatsudoCF As Global.System.Data.DataColumn
        
        Private columnZenzenkiGenkinYokinZokagaku As Global.System.Data.DataColumn
        
        Private columnZenzenkiGenkinYokinKishuZandaka As Global.System.Data.DataColumn
        
        Private columnTokiUriagedaka As Global.System.Data.DataColumn
        
        Private columnTokiJunrieki As Global.System.Data.DataColumn
        
        Private columnTokiRyudofusaiZandaka As Global.System.Data.DataColumn
        
        Private columnTokiGenkashokyakuhi As Global.System.Data.DataColumn
        
        Private columnTokiChokiYurishifusaiZandaka As Global.System.Data.DataColumn
        
        Private columnTokiRisokuShiharaigaku As Global.System.Data.DataColumn
        
        Private columnTokiZeikin As Global.System.Data.DataColumn
        
        Private columnZenkiUriagedaka As Global.System.Data.DataColumn
        
        Private columnZenkiJunrieki As Global.System.Data.DataColumn
        
        Private columnZenkiRyudofusaiZandaka As Global.System.Data.DataColumn
        
        Private columnZenkiGenkashokyakuhi As Global.System.Data.DataColumn
        
        Private columnZenkiChokiYurishifusaiZandaka As Global.System.Data.DataColumn
        
        Private columnZenkiRisokuShiharaigaku As Global.System.Data.DataColumn
        
        Private columnZenkiZeikin As Global.System.Data.DataColumn
        
        Private columnZenzenkiUriagedaka As Global.System.Data.DataColumn
        
        Private columnZenzenkiJunrieki As Global.System.Data.DataColumn
        
        Private columnZenzenkiRyudofusaiZandaka As Global.System.Data.DataColumn
        
        Private columnZenzenkiGenkashokyakuhi As Global.System.Data.DataColumn
        
        Private columnZenzenkiChokiYurishifusaiZandaka As Global.System.Data.DataColumn
        
        Private columnZenzenkiRisokuShiharaigaku As Global.System.Data.DataColumn
        
        Private columnZenzenkiZeikin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiCfBunsekiHyoXlsOutputData"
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
        Public ReadOnly Property FromKeisanKikanGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKeisanKikanGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKeisanKikanYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKeisanKikanYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKeisanKikanMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKeisanKikanMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKeisanKikanDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKeisanKikanDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKeisanKikanGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKeisanKikanGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKeisanKikanYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKeisanKikanYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKeisanKikanMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKeisanKikanMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKeisanKikanDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKeisanKikanDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromZenkiKikanGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromZenkiKikanGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromZenkiKikanYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromZenkiKikanYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromZenkiKikanMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromZenkiKikanMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromZenkiKikanDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromZenkiKikanDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToZenkiKikanGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToZenkiKikanGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToZenkiKikanYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToZenkiKikanYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToZenkiKikanMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToZenkiKikanMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToZenkiKikanDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToZenkiKikanDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromZenzenkiKikanGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromZenzenkiKikanGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromZenzenkiKikanYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromZenzenkiKikanYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromZenzenkiKikanMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromZenzenkiKikanMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromZenzenkiKikanDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromZenzenkiKikanDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToZenzenkiKikanGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToZenzenkiKikanGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToZenzenkiKikanYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToZenzenkiKikanYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToZenzenkiKikanMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToZenzenkiKikanMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToZenzenkiKikanDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToZenzenkiKikanDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiEigyokatsudoCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiEigyokatsudoCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiToshikatsudoCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiToshikatsudoCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiZaimukatsudoCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZaimukatsudoCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiGenkinYokinZokagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiGenkinYokinZokagaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiGenkinYokinKishuZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiGenkinYokinKishuZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiEigyokatsudoCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiEigyokatsudoCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiToshikatsudoCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiToshikatsudoCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiZaimukatsudoCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiZaimukatsudoCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGenkinYokinZokagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGenkinYokinZokagaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGenkinYokinKishuZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGenkinYokinKishuZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiEigyokatsudoCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiEigyokatsudoCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiToshikatsudoCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiToshikatsudoCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiZaimukatsudoCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiZaimukatsudoCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiGenkinYokinZokagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiGenkinYokinZokagaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiGenkinYokinKishuZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiGenkinYokinKishuZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiUriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiUriagedaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiJunriekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiJunrieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiRyudofusaiZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiRyudofusaiZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiGenkashokyakuhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiGenkashokyakuhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiChokiYurishifusaiZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiChokiYurishifusaiZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiRisokuShiharaigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiRisokuShiharaigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiZeikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZeikin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiUriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiUriagedaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiJunriekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiJunrieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiRyudofusaiZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiRyudofusaiZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGenkashokyakuhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGenkashokyakuhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiChokiYurishifusaiZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiChokiYurishifusaiZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiRisokuShiharaigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiRisokuShiharaigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiZeikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiZeikin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiUriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiUriagedaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiJunriekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiJunrieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiRyudofusaiZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiRyudofusaiZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiGenkashokyakuhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiGenkashokyakuhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiChokiYurishifusaiZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiChokiYurishifusaiZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiRisokuShiharaigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiRisokuShiharaigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiZeikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiZeikin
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiCfBunsekiHyoXlsOutputDataRow
            Get
                Return CType(Me.Rows(index),C_ZaiCfBunsekiHyoXlsOutputDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfBunsekiHyoXlsOutputDataRowChanging As C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfBunsekiHyoXlsOutputDataRowChanged As C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfBunsekiHyoXlsOutputDataRowDeleting As C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfBunsekiHyoXlsOutputDataRowDeleted As C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiCfBunsekiHyoXlsOutputDataRow(ByVal row As C_ZaiCfBunsekiHyoXlsOutputDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiCfBunsekiHyoXlsOutputDataRow(ByVal FromKeisanKikanGGG As String, ByVal FromKeisanKikanYY As String, ByVal FromKeisanKikanMM As String, ByVal FromKeisanKikanDD As String, ByVal ToKeisanKikanGGG As String, ByVal ToKeisanKikanYY As String, ByVal ToKeisanKikanMM As String, ByVal ToKeisanKikanDD As String, ByVal FromZenkiKikanGGG As String, ByVal FromZenkiKikanYY As String, ByVal FromZenkiKikanMM As String, ByVal FromZenkiKikanDD As String, ByVal ToZenkiKikanGGG As String, ByVal ToZenkiKikanYY As String, ByVal ToZenkiKikanMM As String, ByVal ToZenkiKikanDD As String, ByVal FromZenzenkiKikanGGG As String, ByVal FromZenzenkiKikanYY As String, ByVal FromZenzenkiKikanMM As String, ByVal FromZenzenkiKikanDD As String, ByVal ToZenzenkiKikanGGG As String, ByVal ToZenzenkiKikanYY As String, ByVal ToZenzenkiKikanMM As String, ByVal ToZenzenkiKikanDD As String, ByVal TokiEigyokatsudoCF As Decimal, ByVal TokiToshikatsudoCF As Decimal, ByVal TokiZaimukatsudoCF As Decimal, ByVal TokiGenkinYokinZokagaku As Decimal, ByVal TokiGenkinYokinKishuZandaka As Decimal, ByVal ZenkiEigyokatsudoCF As Decimal, ByVal ZenkiToshikatsudoCF As Decimal, ByVal ZenkiZaimukatsudoCF As Decimal, ByVal ZenkiGenkinYokinZokagaku As Decimal, ByVal ZenkiGenkinYokinKishuZandaka As Decimal, ByVal ZenzenkiEigyokatsudoCF As Decimal, ByVal ZenzenkiToshikatsudoCF As Decimal, ByVal ZenzenkiZaimukatsudoCF As Decimal, ByVal ZenzenkiGenkinYokinZokagaku As Decimal, ByVal ZenzenkiGenkinYokinKishuZandaka As Decimal, ByVal TokiUriagedaka As Decimal, ByVal TokiJunrieki As Decimal, ByVal TokiRyudofusaiZandaka As Decimal, ByVal TokiGenkashokyakuhi As Decimal, ByVal TokiChokiYurishifusaiZandaka As Decimal, ByVal TokiRisokuShiharaigaku As Decimal, ByVal TokiZeikin As Decimal, ByVal ZenkiUriagedaka As Decimal, ByVal ZenkiJunrieki As Decimal, ByVal ZenkiRyudofusaiZandaka As Decimal, ByVal ZenkiGenkashokyakuhi As Decimal, ByVal ZenkiChokiYurishifusaiZandaka As Decimal, ByVal ZenkiRisokuShiharaigaku As Decimal, ByVal ZenkiZeikin As Decimal, ByVal ZenzenkiUriagedaka As Decimal, ByVal ZenzenkiJunrieki As Decimal, ByVal ZenzenkiRyudofusaiZandaka As Decimal, ByVal ZenzenkiGenkashokyakuhi As Decimal, ByVal ZenzenkiChokiYurishifusaiZandaka As Decimal, ByVal ZenzenkiRisokuShiharaigaku As Decimal, ByVal ZenzenkiZeikin As Decimal) As C_ZaiCfBunsekiHyoXlsOutputDataRow
            Dim rowC_ZaiCfBunsekiHyoXlsOutputDataRow As C_ZaiCfBunsekiHyoXlsOutputDataRow = CType(Me.NewRow,C_ZaiCfBunsekiHyoXlsOutputDataRow)
            Dim columnValuesArray() As Object = New Object() {FromKeisanKikanGGG, FromKeisanKikanYY, FromKeisanKikanMM, FromKeisanKikanDD, ToKeisanKikanGGG, ToKeisanKikanYY, ToKeisanKikanMM, ToKeisanKikanDD, FromZenkiKikanGGG, FromZenkiKikanYY, FromZenkiKikanMM, FromZenkiKikanDD, ToZenkiKikanGGG, ToZenkiKikanYY, ToZenkiKikanMM, ToZenkiKikanDD, FromZenzenkiKikanGGG, FromZenzenkiKikanYY, FromZenzenkiKikanMM, FromZenzenkiKikanDD, ToZenzenkiKikanGGG, ToZenzenkiKikanYY, ToZenzenkiKikanMM, ToZenzenkiKikanDD, TokiEigyokatsudoCF, TokiToshikatsudoCF, TokiZaimukatsudoCF, TokiGenkinYokinZokagaku, TokiGenkinYokinKishuZandaka, ZenkiEigyokatsudoCF, ZenkiToshikatsudoCF, ZenkiZaimukatsudoCF, ZenkiGenkinYokinZokagaku, ZenkiGenkinYokinKishuZandaka, ZenzenkiEigyokatsudoCF, ZenzenkiToshikatsudoCF, ZenzenkiZaimukatsudoCF, ZenzenkiGenkinYokinZokagaku, ZenzenkiGenkinYokinKishuZandaka, TokiUriagedaka, TokiJunrieki, TokiRyudofusaiZandaka, TokiGenkashokyakuhi, TokiChokiYurishifusaiZandaka, TokiRisokuShiharaigaku, TokiZeikin, ZenkiUriagedaka, ZenkiJunrieki, ZenkiRyudofusaiZandaka, ZenkiGenkashokyakuhi, ZenkiChokiYurishifusaiZandaka, ZenkiRisokuShiharaigaku, ZenkiZeikin, ZenzenkiUriagedaka, ZenzenkiJunrieki, ZenzenkiRyudofusaiZandaka, ZenzenkiGenkashokyakuhi, ZenzenkiChokiYurishifusaiZandaka, ZenzenkiRisokuShiharaigaku, ZenzenkiZeikin}
            rowC_ZaiCfBunsekiHyoXlsOutputDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiCfBunsekiHyoXlsOutputDataRow)
            Return rowC_ZaiCfBunsekiHyoXlsOutputDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiCfBunsekiHyoXlsOutputDataDataTable = CType(MyBase.Clone,C_ZaiCfBunsekiHyoXlsOutputDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiCfBunsekiHyoXlsOutputDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFromKeisanKikanGGG = MyBase.Columns("FromKeisanKikanGGG")
            Me.columnFromKeisanKikanYY = MyBase.Columns("FromKeisanKikanYY")
            Me.columnFromKeisanKikanMM = MyBase.Columns("FromKeisanKikanMM")
            Me.columnFromKeisanKikanDD = MyBase.Columns("FromKeisanKikanDD")
            Me.columnToKeisanKikanGGG = MyBase.Columns("ToKeisanKikanGGG")
            Me.columnToKeisanKikanYY = MyBase.Columns("ToKeisanKikanYY")
            Me.columnToKeisanKikanMM = MyBase.Columns("ToKeisanKikanMM")
            Me.columnToKeisanKikanDD = MyBase.Columns("ToKeisanKikanDD")
            Me.columnFromZenkiKikanGGG = MyBase.Columns("FromZenkiKikanGGG")
            Me.columnFromZenkiKikanYY = MyBase.Columns("FromZenkiKikanYY")
            Me.columnFromZenkiKikanMM = MyBase.Columns("FromZenkiKikanMM")
            Me.columnFromZenkiKikanDD = MyBase.Columns("FromZenkiKikanDD")
            Me.columnToZenkiKikanGGG = MyBase.Columns("ToZenkiKikanGGG")
            Me.columnToZenkiKikanYY = MyBase.Columns("ToZenkiKikanYY")
            Me.columnToZenkiKikanMM = MyBase.Columns("ToZenkiKikanMM")
            Me.columnToZenkiKikanDD = MyBase.Columns("ToZenkiKikanDD")
            Me.columnFromZenzenkiKikanGGG = MyBase.Columns("FromZenzenkiKikanGGG")
            Me.columnFromZenzenkiKikanYY = MyBase.Columns("FromZenzenkiKikanYY")
            Me.columnFromZenzenkiKikanMM = MyBase.Columns("FromZenzenkiKikanMM")
            Me.columnFromZenzenkiKikanDD = MyBase.Columns("FromZenzenkiKikanDD")
            Me.columnToZenzenkiKikanGGG = MyBase.Columns("ToZenzenkiKikanGGG")
            Me.columnToZenzenkiKikanYY = MyBase.Columns("ToZenzenkiKikanYY")
            Me.columnToZenzenkiKikanMM = MyBase.Columns("ToZenzenkiKikanMM")
            Me.columnToZenzenkiKikanDD = MyBase.Columns("ToZenzenkiKikanDD")
            Me.columnTokiEigyokatsudoCF = MyBase.Columns("TokiEigyokatsudoCF")
            Me.columnTokiToshikatsudoCF = MyBase.Columns("TokiToshikatsudoCF")
            Me.columnTokiZaimukatsudoCF = MyBase.Columns("TokiZaimukatsudoCF")
            Me.columnTokiGenkinYokinZokagaku = MyBase.Columns("TokiGenkinYokinZokagaku")
            Me.columnTokiGenkinYokinKishuZandaka = MyBase.Columns("TokiGenkinYokinKishuZandaka")
            Me.columnZenkiEigyokatsudoCF = MyBase.Columns("ZenkiEigyokatsudoCF")
            Me.columnZenkiToshikatsudoCF = MyBase.Columns("ZenkiToshikatsudoCF")
            Me.columnZenkiZaimukatsudoCF = MyBase.Columns("ZenkiZaimukatsudoCF")
            Me.columnZenkiGenkinYokinZokagaku = MyBase.Columns("ZenkiGenkinYokinZokagaku")
            Me.columnZenkiGenkinYokinKishuZandaka = MyBase.Columns("ZenkiGenkinYokinKishuZandaka")
            Me.columnZenzenkiEigyokatsudoCF = MyBase.Columns("ZenzenkiEigyokatsudoCF")
            Me.columnZenzenkiToshikatsudoCF = MyBase.Columns("ZenzenkiToshikatsudoCF")
            Me.columnZenzenkiZaimukatsudoCF = MyBase.Columns("ZenzenkiZaimukatsudoCF")
            Me.columnZenzenkiGenkinYokinZokagaku = MyBase.Columns("ZenzenkiGenkinYokinZokagaku")
            Me.columnZenzenkiGenkinYokinKishuZandaka = MyBase.Columns("ZenzenkiGenkinYokinKishuZandaka")
            Me.columnTokiUriagedaka = MyBase.Columns("TokiUriagedaka")
            Me.columnTokiJunrieki = MyBase.Columns("TokiJunrieki")
            Me.columnTokiRyudofusaiZandaka = MyBase.Columns("TokiRyudofusaiZandaka")
            Me.columnTokiGenkashokyakuhi = MyBase.Columns("TokiGenkashokyakuhi")
            Me.columnTokiChokiYurishifusaiZandaka = MyBase.Columns("TokiChokiYurishifusaiZandaka")
            Me.columnTokiRisokuShiharaigaku = MyBase.Columns("TokiRisokuShiharaigaku")
            Me.columnTokiZeikin = MyBase.Columns("TokiZeikin")
            Me.columnZenkiUriagedaka = MyBase.Columns("ZenkiUriagedaka")
            Me.columnZenkiJunrieki = MyBase.Columns("ZenkiJunrieki")
            Me.columnZenkiRyudofusaiZandaka = MyBase.Columns("ZenkiRyudofusaiZandaka")
            Me.columnZenkiGenkashokyakuhi = MyBase.Columns("ZenkiGenkashokyakuhi")
            Me.columnZenkiChokiYurishifusaiZandaka = MyBase.Columns("ZenkiChokiYurishifusaiZandaka")
            Me.columnZenkiRisokuShiharaigaku = MyBase.Columns("ZenkiRisokuShiharaigaku")
            Me.columnZenkiZeikin = MyBase.Columns("ZenkiZeikin")
            Me.columnZenzenkiUriagedaka = MyBase.Columns("ZenzenkiUriagedaka")
            Me.columnZenzenkiJunrieki = MyBase.Columns("ZenzenkiJunrieki")
            Me.columnZenzenkiRyudofusaiZandaka = MyBase.Columns("ZenzenkiRyudofusaiZandaka")
            Me.columnZenzenkiGenkashokyakuhi = MyBase.Columns("ZenzenkiGenkashokyakuhi")
            Me.columnZenzenkiChokiYurishifusaiZandaka = MyBase.Columns("ZenzenkiChokiYurishifusaiZandaka")
            Me.columnZenzenkiRisokuShiharaigaku = MyBase.Columns("ZenzenkiRisokuShiharaigaku")
            Me.columnZenzenkiZeikin = MyBase.Columns("ZenzenkiZeikin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFromKeisanKikanGGG = New Global.System.Data.DataColumn("FromKeisanKikanGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKeisanKikanGGG)
            Me.columnFromKeisanKikanYY = New Global.System.Data.DataColumn("FromKeisanKikanYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKeisanKikanYY)
            Me.columnFromKeisanKikanMM = New Global.System.Data.DataColumn("FromKeisanKikanMM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKeisanKikanMM)
            Me.columnFromKeisanKikanDD = New Global.System.Data.DataColumn("FromKeisanKikanDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKeisanKikanDD)
            Me.columnToKeisanKikanGGG = New Global.System.Data.DataColumn("ToKeisanKikanGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKeisanKikanGGG)
            Me.columnToKeisanKikanYY = New Global.System.Data.DataColumn("ToKeisanKikanYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKeisanKikanYY)
            Me.columnToKeisanKikanMM = New Global.System.Data.DataColumn("ToKeisanKikanMM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKeisanKikanMM)
            Me.columnToKeisanKikanDD = New Global.System.Data.DataColumn("ToKeisanKikanDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKeisanKikanDD)
            Me.columnFromZenkiKikanGGG = New Global.System.Data.DataColumn("FromZenkiKikanGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromZenkiKikanGGG)
            Me.columnFromZenkiKikanYY = New Global.System.Data.DataColumn("FromZenkiKikanYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromZenkiKikanYY)
            Me.columnFromZenkiKikanMM = New Global.System.Data.DataColumn("FromZenkiKikanMM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromZenkiKikanMM)
            Me.columnFromZenkiKikanDD = New Global.System.Data.DataColumn("FromZenkiKikanDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromZenkiKikanDD)
            Me.columnToZenkiKikanGGG = New Global.System.Data.DataColumn("ToZenkiKikanGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToZenkiKikanGGG)
            Me.columnToZenkiKikanYY = New Global.System.Data.DataColumn("ToZenkiKikanYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToZenkiKikanYY)
            Me.columnToZenkiKikanMM = New Global.System.Data.DataColumn("ToZenkiKikanMM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToZenkiKikanMM)
            Me.columnToZenkiKikanDD = New Global.System.Data.DataColumn("ToZenkiKikanDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToZenkiKikanDD)
            Me.columnFromZenzenkiKikanGGG = New Global.System.Data.DataColumn("FromZenzenkiKikanGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromZenzenkiKikanGGG)
            Me.columnFromZenzenkiKikanYY = New Global.System.Data.DataColumn("FromZenzenkiKikanYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromZenzenkiKikanYY)
            Me.columnFromZenzenkiKikanMM = New Global.System.Data.DataColumn("FromZenzenkiKikanMM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromZenzenkiKikanMM)
            Me.columnFromZenzenkiKikanDD = New Global.System.Data.DataColumn("FromZenzenkiKikanDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromZenzenkiKikanDD)
            Me.columnToZenzenkiKikanGGG = New Global.System.Data.DataColumn("ToZenzenkiKikanGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToZenzenkiKikanGGG)
            Me.columnToZenzenkiKikanYY = New Global.System.Data.DataColumn("ToZenzenkiKikanYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToZenzenkiKikanYY)
            Me.columnToZenzenkiKikanMM = New Global.System.Data.DataColumn("ToZenzenkiKikanMM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToZenzenkiKikanMM)
            Me.columnToZenzenkiKikanDD = New Global.System.Data.DataColumn("ToZenzenkiKikanDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToZenzenkiKikanDD)
            Me.columnTokiEigyokatsudoCF = New Global.System.Data.DataColumn("TokiEigyokatsudoCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiEigyokatsudoCF)
            Me.columnTokiToshikatsudoCF = New Global.System.Data.DataColumn("TokiToshikatsudoCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiToshikatsudoCF)
            Me.columnTokiZaimukatsudoCF = New Global.System.Data.DataColumn("TokiZaimukatsudoCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiZaimukatsudoCF)
            Me.columnTokiGenkinYokinZokagaku = New Global.System.Data.DataColumn("TokiGenkinYokinZokagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiGenkinYokinZokagaku)
            Me.columnTokiGenkinYokinKishuZandaka = New Global.System.Data.DataColumn("TokiGenkinYokinKishuZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiGenkinYokinKishuZandaka)
            Me.columnZenkiEigyokatsudoCF = New Global.System.Data.DataColumn("ZenkiEigyokatsudoCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiEigyokatsudoCF)
            Me.columnZenkiToshikatsudoCF = New Global.System.Data.DataColumn("ZenkiToshikatsudoCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiToshikatsudoCF)
            Me.columnZenkiZaimukatsudoCF = New Global.System.Data.DataColumn("ZenkiZaimukatsudoCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiZaimukatsudoCF)
            Me.columnZenkiGenkinYokinZokagaku = New Global.System.Data.DataColumn("ZenkiGenkinYokinZokagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGenkinYokinZokagaku)
            Me.columnZenkiGenkinYokinKishuZandaka = New Global.System.Data.DataColumn("ZenkiGenkinYokinKishuZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGenkinYokinKishuZandaka)
            Me.columnZenzenkiEigyokatsudoCF = New Global.System.Data.DataColumn("ZenzenkiEigyokatsudoCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiEigyokatsudoCF)
            Me.columnZenzenkiToshikatsudoCF = New Global.System.Data.DataColumn("ZenzenkiToshikatsudoCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiToshikatsudoCF)
            Me.columnZenzenkiZaimukatsudoCF = New Global.System.Data.DataColumn("ZenzenkiZaimukatsudoCF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiZaimukatsudoCF)
            Me.columnZenzenkiGenkinYokinZokagaku = New Global.System.Data.DataColumn("ZenzenkiGenkinYokinZokagaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiGenkinYokinZokagaku)
            Me.columnZenzenkiGenkinYokinKishuZandaka = New Global.System.Data.DataColumn("ZenzenkiGenkinYokinKishuZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiGenkinYokinKishuZandaka)
            Me.columnTokiUriagedaka = New Global.System.Data.DataColumn("TokiUriagedaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiUriagedaka)
            Me.columnTokiJunrieki = New Global.System.Data.DataColumn("TokiJunrieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiJunrieki)
            Me.columnTokiRyudofusaiZandaka = New Global.System.Data.DataColumn("TokiRyudofusaiZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiRyudofusaiZandaka)
            Me.columnTokiGenkashokyakuhi = New Global.System.Data.DataColumn("TokiGenkashokyakuhi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiGenkashokyakuhi)
            Me.columnTokiChokiYurishifusaiZandaka = New Global.System.Data.DataColumn("TokiChokiYurishifusaiZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiChokiYurishifusaiZandaka)
            Me.columnTokiRisokuShiharaigaku = New Global.System.Data.DataColumn("TokiRisokuShiharaigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiRisokuShiharaigaku)
            Me.columnTokiZeikin = New Global.System.Data.DataColumn("TokiZeikin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiZeikin)
            Me.columnZenkiUriagedaka = New Global.System.Data.DataColumn("ZenkiUriagedaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiUriagedaka)
            Me.columnZenkiJunrieki = New Global.System.Data.DataColumn("ZenkiJunrieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiJunrieki)
            Me.columnZenkiRyudofusaiZandaka = New Global.System.Data.DataColumn("ZenkiRyudofusaiZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiRyudofusaiZandaka)
            Me.columnZenkiGenkashokyakuhi = New Global.System.Data.DataColumn("ZenkiGenkashokyakuhi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGenkashokyakuhi)
            Me.columnZenkiChokiYurishifusaiZandaka = New Global.System.Data.DataColumn("ZenkiChokiYurishifusaiZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiChokiYurishifusaiZandaka)
            Me.columnZenkiRisokuShiharaigaku = New Global.System.Data.DataColumn("ZenkiRisokuShiharaigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiRisokuShiharaigaku)
            Me.columnZenkiZeikin = New Global.System.Data.DataColumn("ZenkiZeikin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiZeikin)
            Me.columnZenzenkiUriagedaka = New Global.System.Data.DataColumn("ZenzenkiUriagedaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiUriagedaka)
            Me.columnZenzenkiJunrieki = New Global.System.Data.DataColumn("ZenzenkiJunrieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiJunrieki)
            Me.columnZenzenkiRyudofusaiZandaka = New Global.System.Data.DataColumn("ZenzenkiRyudofusaiZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiRyudofusaiZandaka)
            Me.columnZenzenkiGenkashokyakuhi = New Global.System.Data.DataColumn("ZenzenkiGenkashokyakuhi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiGenkashokyakuhi)
            Me.columnZenzenkiChokiYurishifusaiZandaka = New Global.System.Data.DataColumn("ZenzenkiChokiYurishifusaiZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiChokiYurishifusaiZandaka)
            Me.columnZenzenkiRisokuShiharaigaku = New Global.System.Data.DataColumn("ZenzenkiRisokuShiharaigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiRisokuShiharaigaku)
            Me.columnZenzenkiZeikin = New Global.System.Data.DataColumn("ZenzenkiZeikin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiZeikin)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiCfBunsekiHyoXlsOutputDataRow() As C_ZaiCfBunsekiHyoXlsOutputDataRow
            Return CType(Me.NewRow,C_ZaiCfBunsekiHyoXlsOutputDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiCfBunsekiHyoXlsOutputDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiCfBunsekiHyoXlsOutputDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCfBunsekiHyoXlsOutputDataRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfBunsekiHyoXlsOutputDataRowChanged(Me, New C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEvent(CType(e.Row,C_ZaiCfBunsekiHyoXlsOutputDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCfBunsekiHyoXlsOutputDataRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfBunsekiHyoXlsOutputDataRowChanging(Me, New C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEvent(CType(e.Row,C_ZaiCfBunsekiHyoXlsOutputDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCfBunsekiHyoXlsOutputDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfBunsekiHyoXlsOutputDataRowDeleted(Me, New C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEvent(CType(e.Row,C_ZaiCfBunsekiHyoXlsOutputDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCfBunsekiHyoXlsOutputDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfBunsekiHyoXlsOutputDataRowDeleting(Me, New C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEvent(CType(e.Row,C_ZaiCfBunsekiHyoXlsOutputDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiCfBunsekiHyoXlsOutputDataRow(ByVal row As C_ZaiCfBunsekiHyoXlsOutputDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCfBunsekiHyoXlsOutputData = New CZaiCfBunsekiHyoXlsOutputData()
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
            attribute2.FixedValue = "C_ZaiCfBunsekiHyoXlsOutputDataDataTable"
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
    Partial Public Class C_ZaiCfBunsekiHyoXlsOutputDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiCfBunsekiHyoXlsOutputData As C_ZaiCfBunsekiHyoXlsOutputDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCfBunsekiHyoXlsOutputData = CType(Me.Table,C_ZaiCfBunsekiHyoXlsOutputDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKeisanKikanGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKeisanKikanGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromKeisanKikanGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKeisanKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKeisanKikanYY() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromKeisanKikanYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKeisanKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKeisanKikanMM() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromKeisanKikanMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKeisanKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKeisanKikanDD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromKeisanKikanDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKeisanKikanGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKeisanKikanGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToKeisanKikanGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKeisanKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKeisanKikanYY() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToKeisanKikanYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKeisanKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKeisanKikanMM() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToKeisanKikanMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKeisanKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKeisanKikanDD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToKeisanKikanDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromZenkiKikanGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromZenkiKikanGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromZenkiKikanGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromZenkiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromZenkiKikanYY() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromZenkiKikanYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromZenkiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromZenkiKikanMM() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromZenkiKikanMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromZenkiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromZenkiKikanDD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromZenkiKikanDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToZenkiKikanGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToZenkiKikanGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToZenkiKikanGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToZenkiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToZenkiKikanYY() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToZenkiKikanYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToZenkiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToZenkiKikanMM() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToZenkiKikanMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToZenkiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToZenkiKikanDD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToZenkiKikanDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromZenzenkiKikanGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromZenzenkiKikanGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromZenzenkiKikanGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromZenzenkiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromZenzenkiKikanYY() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromZenzenkiKikanYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromZenzenkiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromZenzenkiKikanMM() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromZenzenkiKikanMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromZenzenkiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromZenzenkiKikanDD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'FromZenzenkiKikanDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToZenzenkiKikanGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToZenzenkiKikanGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToZenzenkiKikanGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToZenzenkiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToZenzenkiKikanYY() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToZenzenkiKikanYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToZenzenkiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToZenzenkiKikanMM() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToZenzenkiKikanMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToZenzenkiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToZenzenkiKikanDD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ToZenzenkiKikanDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiEigyokatsudoCF() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiEigyokatsudoCFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiEigyokatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiEigyokatsudoCF() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiEigyokatsudoCFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiEigyokatsudoCF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiEigyokatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiToshikatsudoCF() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiToshikatsudoCFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiToshikatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiToshikatsudoCF() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiToshikatsudoCFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiToshikatsudoCF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiToshikatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiZaimukatsudoCF() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZaimukatsudoCFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZaimukatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiZaimukatsudoCF() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZaimukatsudoCFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiZaimukatsudoCF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZaimukatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiGenkinYokinZokagaku() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinZokagakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinZokagakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiGenkinYokinZokagaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinZokagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiGenkinYokinZokagaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinZokagakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiGenkinYokinKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinKishuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinKishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiGenkinYokinKishuZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinKishuZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiGenkinYokinKishuZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinKishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiEigyokatsudoCF() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiEigyokatsudoCFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiEigyokatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiEigyokatsudoCF() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiEigyokatsudoCFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiEigyokatsudoCF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiEigyokatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiToshikatsudoCF() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiToshikatsudoCFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiToshikatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiToshikatsudoCF() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiToshikatsudoCFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiToshikatsudoCF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiToshikatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiZaimukatsudoCF() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZaimukatsudoCFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZaimukatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiZaimukatsudoCF() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZaimukatsudoCFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiZaimukatsudoCF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZaimukatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGenkinYokinZokagaku() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinZokagakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinZokagakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGenkinYokinZokagaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinZokagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiGenkinYokinZokagaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinZokagakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGenkinYokinKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinKishuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinKishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGenkinYokinKishuZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinKishuZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiGenkinYokinKishuZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinKishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiEigyokatsudoCF() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiEigyokatsudoCFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiEigyokatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiEigyokatsudoCF() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiEigyokatsudoCFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiEigyokatsudoCF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiEigyokatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiToshikatsudoCF() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiToshikatsudoCFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiToshikatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiToshikatsudoCF() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiToshikatsudoCFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiToshikatsudoCF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiToshikatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiZaimukatsudoCF() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZaimukatsudoCFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZaimukatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiZaimukatsudoCF() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZaimukatsudoCFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiZaimukatsudoCF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZaimukatsudoCFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiGenkinYokinZokagaku() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinZokagakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinZokagakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiGenkinYokinZokagaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinZokagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiGenkinYokinZokagaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinZokagakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiGenkinYokinKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinKishuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinKishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiGenkinYokinKishuZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinKishuZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiGenkinYokinKishuZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinKishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiUriagedaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiUriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiUriagedaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiUriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiUriagedaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiJunrieki() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiJunriekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiJunriekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiJunrieki() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiJunriekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiJunrieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiJunriekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiRyudofusaiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRyudofusaiZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRyudofusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiRyudofusaiZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRyudofusaiZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiRyudofusaiZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRyudofusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiGenkashokyakuhi() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkashokyakuhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkashokyakuhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiGenkashokyakuhi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkashokyakuhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiGenkashokyakuhi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkashokyakuhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiChokiYurishifusaiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiChokiYurishifusaiZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiChokiYurishifusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiChokiYurishifusaiZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiChokiYurishifusaiZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiChokiYurishifusaiZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiChokiYurishifusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiRisokuShiharaigaku() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRisokuShiharaigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRisokuShiharaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiRisokuShiharaigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRisokuShiharaigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiRisokuShiharaigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRisokuShiharaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiZeikin() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZeikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZeikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiZeikin() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZeikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'TokiZeikin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZeikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiUriagedaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiUriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiUriagedaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiUriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiUriagedaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiJunrieki() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiJunriekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiJunriekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiJunrieki() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiJunriekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiJunrieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiJunriekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiRyudofusaiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRyudofusaiZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRyudofusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiRyudofusaiZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRyudofusaiZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiRyudofusaiZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRyudofusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGenkashokyakuhi() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkashokyakuhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkashokyakuhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGenkashokyakuhi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkashokyakuhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiGenkashokyakuhi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkashokyakuhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiChokiYurishifusaiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiChokiYurishifusaiZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiChokiYurishifusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiChokiYurishifusaiZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiChokiYurishifusaiZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiChokiYurishifusaiZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiChokiYurishifusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiRisokuShiharaigaku() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRisokuShiharaigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRisokuShiharaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiRisokuShiharaigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRisokuShiharaigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiRisokuShiharaigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRisokuShiharaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiZeikin() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZeikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZeikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiZeikin() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZeikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenkiZeikin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZeikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiUriagedaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiUriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiUriagedaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiUriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiUriagedaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiJunrieki() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiJunriekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiJunriekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiJunrieki() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiJunriekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiJunrieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiJunriekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiRyudofusaiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRyudofusaiZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRyudofusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiRyudofusaiZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRyudofusaiZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiRyudofusaiZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRyudofusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiGenkashokyakuhi() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkashokyakuhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkashokyakuhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiGenkashokyakuhi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkashokyakuhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiGenkashokyakuhi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkashokyakuhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiChokiYurishifusaiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiChokiYurishifusaiZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiChokiYurishifusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiChokiYurishifusaiZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiChokiYurishifusaiZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiChokiYurishifusaiZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiChokiYurishifusaiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiRisokuShiharaigaku() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRisokuShiharaigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRisokuShiharaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiRisokuShiharaigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRisokuShiharaigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiRisokuShiharaigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRisokuShiharaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiZeikin() As Object
            Get
                Return Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZeikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZeikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiZeikin() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZeikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfBunsekiHyoXlsOutputData' にある列 'ZenzenkiZeikin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZeikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKeisanKikanGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKeisanKikanGGGNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKeisanKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKeisanKikanYYNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKeisanKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKeisanKikanMMNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKeisanKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKeisanKikanDDNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromKeisanKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKeisanKikanGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKeisanKikanGGGNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKeisanKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKeisanKikanYYNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKeisanKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKeisanKikanMMNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKeisanKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKeisanKikanDDNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToKeisanKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromZenkiKikanGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromZenkiKikanGGGNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromZenkiKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromZenkiKikanYYNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromZenkiKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromZenkiKikanMMNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromZenkiKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromZenkiKikanDDNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenkiKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToZenkiKikanGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToZenkiKikanGGGNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToZenkiKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToZenkiKikanYYNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToZenkiKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToZenkiKikanMMNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToZenkiKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToZenkiKikanDDNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenkiKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromZenzenkiKikanGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromZenzenkiKikanGGGNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromZenzenkiKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromZenzenkiKikanYYNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromZenzenkiKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromZenzenkiKikanMMNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromZenzenkiKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromZenzenkiKikanDDNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.FromZenzenkiKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToZenzenkiKikanGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToZenzenkiKikanGGGNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToZenzenkiKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToZenzenkiKikanYYNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToZenzenkiKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToZenzenkiKikanMMNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToZenzenkiKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToZenzenkiKikanDDNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ToZenzenkiKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiEigyokatsudoCFNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiEigyokatsudoCFColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiEigyokatsudoCFNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiEigyokatsudoCFColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiToshikatsudoCFNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiToshikatsudoCFColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiToshikatsudoCFNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiToshikatsudoCFColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiZaimukatsudoCFNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZaimukatsudoCFColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiZaimukatsudoCFNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZaimukatsudoCFColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiGenkinYokinZokagakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinZokagakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiGenkinYokinZokagakuNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinZokagakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiGenkinYokinKishuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinKishuZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiGenkinYokinKishuZandakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkinYokinKishuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiEigyokatsudoCFNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiEigyokatsudoCFColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiEigyokatsudoCFNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiEigyokatsudoCFColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiToshikatsudoCFNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiToshikatsudoCFColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiToshikatsudoCFNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiToshikatsudoCFColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiZaimukatsudoCFNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZaimukatsudoCFColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiZaimukatsudoCFNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZaimukatsudoCFColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGenkinYokinZokagakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinZokagakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGenkinYokinZokagakuNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinZokagakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGenkinYokinKishuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinKishuZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGenkinYokinKishuZandakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkinYokinKishuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiEigyokatsudoCFNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiEigyokatsudoCFColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiEigyokatsudoCFNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiEigyokatsudoCFColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiToshikatsudoCFNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiToshikatsudoCFColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiToshikatsudoCFNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiToshikatsudoCFColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiZaimukatsudoCFNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZaimukatsudoCFColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiZaimukatsudoCFNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZaimukatsudoCFColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiGenkinYokinZokagakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinZokagakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiGenkinYokinZokagakuNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinZokagakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiGenkinYokinKishuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinKishuZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiGenkinYokinKishuZandakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkinYokinKishuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiUriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiUriagedakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiJunriekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiJunriekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiJunriekiNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiJunriekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiRyudofusaiZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRyudofusaiZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiRyudofusaiZandakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRyudofusaiZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiGenkashokyakuhiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkashokyakuhiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiGenkashokyakuhiNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiGenkashokyakuhiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiChokiYurishifusaiZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiChokiYurishifusaiZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiChokiYurishifusaiZandakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiChokiYurishifusaiZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiRisokuShiharaigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRisokuShiharaigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiRisokuShiharaigakuNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiRisokuShiharaigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiZeikinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZeikinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiZeikinNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.TokiZeikinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiUriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiUriagedakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiJunriekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiJunriekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiJunriekiNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiJunriekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiRyudofusaiZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRyudofusaiZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiRyudofusaiZandakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRyudofusaiZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGenkashokyakuhiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkashokyakuhiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGenkashokyakuhiNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiGenkashokyakuhiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiChokiYurishifusaiZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiChokiYurishifusaiZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiChokiYurishifusaiZandakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiChokiYurishifusaiZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiRisokuShiharaigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRisokuShiharaigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiRisokuShiharaigakuNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiRisokuShiharaigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiZeikinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZeikinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiZeikinNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenkiZeikinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiUriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiUriagedakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiJunriekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiJunriekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiJunriekiNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiJunriekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiRyudofusaiZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRyudofusaiZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiRyudofusaiZandakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRyudofusaiZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiGenkashokyakuhiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkashokyakuhiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiGenkashokyakuhiNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiGenkashokyakuhiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiChokiYurishifusaiZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiChokiYurishifusaiZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiChokiYurishifusaiZandakaNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiChokiYurishifusaiZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiRisokuShiharaigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRisokuShiharaigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiRisokuShiharaigakuNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiRisokuShiharaigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiZeikinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZeikinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiZeikinNull()
            Me(Me.tableC_ZaiCfBunsekiHyoXlsOutputData.ZenzenkiZeikinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiCfBunsekiHyoXlsOutputDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiCfBunsekiHyoXlsOutputDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiCfBunsekiHyoXlsOutputDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiCfBunsekiHyoXlsOutputDataRow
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
