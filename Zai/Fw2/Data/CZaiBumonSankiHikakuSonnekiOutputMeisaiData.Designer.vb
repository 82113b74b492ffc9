'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiBumonSankiHikakuSonnekiOutputMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiBumonSankiHikakuSonnekiOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiBumonSankiHikakuSonnekiOutputMeisaiData"
    
    Private tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiBumonSankiHikakuSonnekiOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable(ds.Tables("C_ZaiBumonSankiHikakuSonnekiOutputMeisai")))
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
    Public ReadOnly Property C_ZaiBumonSankiHikakuSonnekiOutputMeisai() As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable
        Get
            Return Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai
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
        Dim cln As CZaiBumonSankiHikakuSonnekiOutputMeisaiData = CType(MyBase.Clone,CZaiBumonSankiHikakuSonnekiOutputMeisaiData)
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
            If (Not (ds.Tables("C_ZaiBumonSankiHikakuSonnekiOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable(ds.Tables("C_ZaiBumonSankiHikakuSonnekiOutputMeisai")))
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
        Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai = CType(MyBase.Tables("C_ZaiBumonSankiHikakuSonnekiOutputMeisai"),C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai) Is Nothing) Then
                Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CZaiBumonSankiHikakuSonnekiOutputMeisaiData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai = New C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiBumonSankiHikakuSonnekiOutputMeisai() As Boolean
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
        Dim ds As CZaiBumonSankiHikakuSonnekiOutputMeisaiData = New CZaiBumonSankiHikakuSonnekiOutputMeisaiData()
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
    Public Delegate Sub C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow)
        
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnBumonCode As Global.System.Data.DataColumn
        
        Private columnTitleKbn As Global.System.Data.DataColumn
        
        Private columnGyoRenban As Global.System.Data.DataColumn
        
        Private columnEdaban As Global.System.Data.DataColumn
        
        Private columnGyoKbn As Global.System.Data.DataColumn
        
        Private columnKakko1 As Global.System.Data.DataColumn
        
        Private columnKamokuName As Global.System.Data.DataColumn
        
        Private columnKakko2 As Global.System.Data.DataColumn
        
        Private columnZenzenkiKingaku As Global.System.Data.DataColumn
        
        Private columnZenzenkiKoseihi As Global.System.Data.DataColumn
        
        Private columnZenkiKingaku As Global.System.Data.DataColumn
        
        Private columnZenkiKoseihi As Global.System.Data.DataColumn
        
        Private columnZenkiZogenGaku As Global.System.Data.DataColumn
        
        Private columnZenkiZennenhi As Global.System.Data.DataColumn
        
        Private columnTokiKingaku As Global.System.Data.DataColumn
        
        Private columnTokiKoseihi As Global.System.Data.DataColumn
        
        Private columnTokiZogenGaku As Global.System.Data.DataColumn
        
        Private columnTokiZennenhi As Global.System.Data.DataColumn
        
        Private columnKasenKbn As Global.System.Data.DataColumn
        
        Private columnAmikakeKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiBumonSankiHikakuSonnekiOutputMeisai"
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
        Public ReadOnly Property BumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TitleKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoRenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EdabanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdaban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kakko1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakko1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kakko2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakko2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiKoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiZogenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiZogenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiZennenhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiZennenhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiZogenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZogenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiZennenhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZennenhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KasenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasenKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmikakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmikakeKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChanging As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChanged As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowDeleting As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowDeleted As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow(ByVal row As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow(ByVal Tsukisu As Integer, ByVal BumonCode As String, ByVal TitleKbn As Integer, ByVal GyoRenban As Integer, ByVal Edaban As Integer, ByVal GyoKbn As String, ByVal Kakko1 As String, ByVal KamokuName As String, ByVal Kakko2 As String, ByVal ZenzenkiKingaku As Decimal, ByVal ZenzenkiKoseihi As Decimal, ByVal ZenkiKingaku As Decimal, ByVal ZenkiKoseihi As Decimal, ByVal ZenkiZogenGaku As Decimal, ByVal ZenkiZennenhi As Decimal, ByVal TokiKingaku As Decimal, ByVal TokiKoseihi As Decimal, ByVal TokiZogenGaku As Decimal, ByVal TokiZennenhi As Decimal, ByVal KasenKbn As Integer, ByVal AmikakeKbn As Integer) As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow
            Dim rowC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow = CType(Me.NewRow,C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {Tsukisu, BumonCode, TitleKbn, GyoRenban, Edaban, GyoKbn, Kakko1, KamokuName, Kakko2, ZenzenkiKingaku, ZenzenkiKoseihi, ZenkiKingaku, ZenkiKoseihi, ZenkiZogenGaku, ZenkiZennenhi, TokiKingaku, TokiKoseihi, TokiZogenGaku, TokiZennenhi, KasenKbn, AmikakeKbn}
            rowC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow)
            Return rowC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTsukisuBumonCodeTitleKbnGyoRenbanEdaban(ByVal Tsukisu As Integer, ByVal BumonCode As String, ByVal TitleKbn As Integer, ByVal GyoRenban As Integer, ByVal Edaban As Integer) As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow
            Return CType(Me.Rows.Find(New Object() {Tsukisu, BumonCode, TitleKbn, GyoRenban, Edaban}),C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable = CType(MyBase.Clone,C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnTitleKbn = MyBase.Columns("TitleKbn")
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnEdaban = MyBase.Columns("Edaban")
            Me.columnGyoKbn = MyBase.Columns("GyoKbn")
            Me.columnKakko1 = MyBase.Columns("Kakko1")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnKakko2 = MyBase.Columns("Kakko2")
            Me.columnZenzenkiKingaku = MyBase.Columns("ZenzenkiKingaku")
            Me.columnZenzenkiKoseihi = MyBase.Columns("ZenzenkiKoseihi")
            Me.columnZenkiKingaku = MyBase.Columns("ZenkiKingaku")
            Me.columnZenkiKoseihi = MyBase.Columns("ZenkiKoseihi")
            Me.columnZenkiZogenGaku = MyBase.Columns("ZenkiZogenGaku")
            Me.columnZenkiZennenhi = MyBase.Columns("ZenkiZennenhi")
            Me.columnTokiKingaku = MyBase.Columns("TokiKingaku")
            Me.columnTokiKoseihi = MyBase.Columns("TokiKoseihi")
            Me.columnTokiZogenGaku = MyBase.Columns("TokiZogenGaku")
            Me.columnTokiZennenhi = MyBase.Columns("TokiZennenhi")
            Me.columnKasenKbn = MyBase.Columns("KasenKbn")
            Me.columnAmikakeKbn = MyBase.Columns("AmikakeKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnBumonCode = New Global.System.Data.DataColumn("BumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnTitleKbn = New Global.System.Data.DataColumn("TitleKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleKbn)
            Me.columnGyoRenban = New Global.System.Data.DataColumn("GyoRenban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            Me.columnEdaban = New Global.System.Data.DataColumn("Edaban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdaban)
            Me.columnGyoKbn = New Global.System.Data.DataColumn("GyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoKbn)
            Me.columnKakko1 = New Global.System.Data.DataColumn("Kakko1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakko1)
            Me.columnKamokuName = New Global.System.Data.DataColumn("KamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnKakko2 = New Global.System.Data.DataColumn("Kakko2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakko2)
            Me.columnZenzenkiKingaku = New Global.System.Data.DataColumn("ZenzenkiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiKingaku)
            Me.columnZenzenkiKoseihi = New Global.System.Data.DataColumn("ZenzenkiKoseihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiKoseihi)
            Me.columnZenkiKingaku = New Global.System.Data.DataColumn("ZenkiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKingaku)
            Me.columnZenkiKoseihi = New Global.System.Data.DataColumn("ZenkiKoseihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKoseihi)
            Me.columnZenkiZogenGaku = New Global.System.Data.DataColumn("ZenkiZogenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiZogenGaku)
            Me.columnZenkiZennenhi = New Global.System.Data.DataColumn("ZenkiZennenhi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiZennenhi)
            Me.columnTokiKingaku = New Global.System.Data.DataColumn("TokiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKingaku)
            Me.columnTokiKoseihi = New Global.System.Data.DataColumn("TokiKoseihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKoseihi)
            Me.columnTokiZogenGaku = New Global.System.Data.DataColumn("TokiZogenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiZogenGaku)
            Me.columnTokiZennenhi = New Global.System.Data.DataColumn("TokiZennenhi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiZennenhi)
            Me.columnKasenKbn = New Global.System.Data.DataColumn("KasenKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenKbn)
            Me.columnAmikakeKbn = New Global.System.Data.DataColumn("AmikakeKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmikakeKbn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTsukisu, Me.columnBumonCode, Me.columnTitleKbn, Me.columnGyoRenban, Me.columnEdaban}, true))
            Me.columnTsukisu.AllowDBNull = false
            Me.columnBumonCode.AllowDBNull = false
            Me.columnTitleKbn.AllowDBNull = false
            Me.columnGyoRenban.AllowDBNull = false
            Me.columnEdaban.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow() As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow
            Return CType(Me.NewRow,C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChanged(Me, New C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChanging(Me, New C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowDeleted(Me, New C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowDeleting(Me, New C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow(ByVal row As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiBumonSankiHikakuSonnekiOutputMeisaiData = New CZaiBumonSankiHikakuSonnekiOutputMeisaiData()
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
            attribute2.FixedValue = "C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable"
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
    Public Class C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai = CType(Me.Table,C_ZaiBumonSankiHikakuSonnekiOutputMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TsukisuColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TsukisuColumn) = value
            End Set
        End Property
        
        Public Property Tsukisu() As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TsukisuColumn)),Integer)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TsukisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.BumonCodeColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.BumonCodeColumn) = value
            End Set
        End Property
        
        Public Property BumonCode() As String
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.BumonCodeColumn)),String)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.BumonCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTitleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TitleKbnColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TitleKbnColumn) = value
            End Set
        End Property
        
        Public Property TitleKbn() As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TitleKbnColumn)),Integer)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TitleKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.GyoRenbanColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.GyoRenbanColumn) = value
            End Set
        End Property
        
        Public Property GyoRenban() As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.GyoRenbanColumn)),Integer)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.GyoRenbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEdaban() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.EdabanColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.EdabanColumn) = value
            End Set
        End Property
        
        Public Property Edaban() As Integer
            Get
                Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.EdabanColumn)),Integer)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.EdabanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.GyoKbnColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.GyoKbnColumn) = value
            End Set
        End Property
        
        Public Property GyoKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.GyoKbnColumn)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'GyoKbn' の値は DBNull" & _
                            " です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.GyoKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakko1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko1Column)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko1Column) = value
            End Set
        End Property
        
        Public Property Kakko1() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko1Column)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'Kakko1' の値は DBNu"& _
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KamokuNameColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KamokuNameColumn) = value
            End Set
        End Property
        
        Public Property KamokuName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KamokuNameColumn)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'KamokuName' の値は"& _
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KamokuNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakko2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko2Column)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko2Column) = value
            End Set
        End Property
        
        Public Property Kakko2() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko2Column)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'Kakko2' の値は DBN"& _
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKingakuColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKingakuColumn) = value
            End Set
        End Property
        
        Public Property ZenzenkiKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKingakuColumn)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'ZenzenkiKingaku' の"& _
                            "値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiKoseihi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKoseihiColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKoseihiColumn) = value
            End Set
        End Property
        
        Public Property ZenzenkiKoseihi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKoseihiColumn)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'ZenzenkiKoseihi' の"& _
                            "値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKoseihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKingakuColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKingakuColumn) = value
            End Set
        End Property
        
        Public Property ZenkiKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKingakuColumn)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'ZenkiKingaku' の値"& _
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKoseihi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKoseihiColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKoseihiColumn) = value
            End Set
        End Property
        
        Public Property ZenkiKoseihi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKoseihiColumn)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'ZenkiKoseihi' の値"& _
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKoseihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZogenGakuColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZogenGakuColumn) = value
            End Set
        End Property
        
        Public Property ZenkiZogenGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZogenGakuColumn)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'ZenkiZogenGaku' の値"& _
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZogenGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiZennenhi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZennenhiColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZennenhiColumn) = value
            End Set
        End Property
        
        Public Property ZenkiZennenhi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZennenhiColumn)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'ZenkiZennenhi' の値"& _
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZennenhiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKingakuColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKingakuColumn) = value
            End Set
        End Property
        
        Public Property TokiKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKingakuColumn)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'TokiKingaku' の値は"& _
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKingakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKoseihi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKoseihiColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKoseihiColumn) = value
            End Set
        End Property
        
        Public Property TokiKoseihi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKoseihiColumn)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'TokiKoseihi' の値は"& _
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKoseihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZogenGakuColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZogenGakuColumn) = value
            End Set
        End Property
        
        Public Property TokiZogenGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZogenGakuColumn)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'TokiZogenGaku' の値"& _
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZogenGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiZennenhi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZennenhiColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZennenhiColumn) = value
            End Set
        End Property
        
        Public Property TokiZennenhi() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZennenhiColumn)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'TokiZennenhi' の値"& _
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZennenhiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasenKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KasenKbnColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KasenKbnColumn) = value
            End Set
        End Property
        
        Public Property KasenKbn() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KasenKbnColumn)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'KasenKbn' の値は D"& _
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KasenKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAmikakeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.AmikakeKbnColumn)
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.AmikakeKbnColumn) = value
            End Set
        End Property
        
        Public Property AmikakeKbn() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.AmikakeKbnColumn)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonSankiHikakuSonnekiOutputMeisai' にある列 'AmikakeKbn' の値は "& _
                            "DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.AmikakeKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.GyoKbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoKbnNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.GyoKbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakko1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakko1Null()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KamokuNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNameNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KamokuNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakko2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakko2Null()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.Kakko2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiKingakuNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiKoseihiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKoseihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiKoseihiNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenzenkiKoseihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiKingakuNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiKoseihiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKoseihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiKoseihiNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiKoseihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiZogenGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZogenGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiZogenGakuNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZogenGakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiZennenhiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZennenhiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiZennenhiNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.ZenkiZennenhiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKingakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKingakuNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKoseihiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKoseihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKoseihiNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiKoseihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiZogenGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZogenGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiZogenGakuNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZogenGakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiZennenhiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZennenhiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiZennenhiNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.TokiZennenhiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasenKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KasenKbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasenKbnNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.KasenKbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmikakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.AmikakeKbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmikakeKbnNull()
            Me(Me.tableC_ZaiBumonSankiHikakuSonnekiOutputMeisai.AmikakeKbnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow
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
