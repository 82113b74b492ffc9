'------------------------------------------------------------------------------
' Typed DataSet CZaiKb2HikakuSonnekiBunkitenHeaderData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiKb2HikakuSonnekiBunkitenHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiKb2HikakuSonnekiBunkitenHeaderData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiKb2HikakuSonnekiBunkitenHeaderData"
    
    Private tableC_ZaiKb2HikakuSonnekiBunkitenHeader As C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable
    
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
            If (Not (ds.Tables("C_ZaiKb2HikakuSonnekiBunkitenHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable(ds.Tables("C_ZaiKb2HikakuSonnekiBunkitenHeader")))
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
    Public ReadOnly Property C_ZaiKb2HikakuSonnekiBunkitenHeader() As C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable
        Get
            Return Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader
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
        Dim cln As CZaiKb2HikakuSonnekiBunkitenHeaderData = CType(MyBase.Clone,CZaiKb2HikakuSonnekiBunkitenHeaderData)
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
            If (Not (ds.Tables("C_ZaiKb2HikakuSonnekiBunkitenHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable(ds.Tables("C_ZaiKb2HikakuSonnekiBunkitenHeader")))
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
        Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader = CType(MyBase.Tables("C_ZaiKb2HikakuSonnekiBunkitenHeader"),C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader) Is Nothing) Then
                Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiKb2HikakuSonnekiBunkitenHeaderData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader = New C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiKb2HikakuSonnekiBunkitenHeader() As Boolean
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
        Dim ds As CZaiKb2HikakuSonnekiBunkitenHeaderData = New CZaiKb2HikakuSonnekiBunkitenHeaderData()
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
    Public Delegate Sub C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKb2HikakuSonnekiBunkitenHeaderRow)
        
        Private columnHyojiJigyoNendo As Global.System.Data.DataColumn
        
        Private columnShiteiTsukisu As Global.System.Data.DataColumn
        
        Private columnHyojiHeaderZenki As Global.System.Data.DataColumn
        
        Private columnHyojiHeaderToki As Global.System.Data.DataColumn
        
        Private columnComTogetsuUriage As Global.System.Data.DataColumn
        
        Private columnComZenkiKingakuUriage As Global.System.Data.DataColumn
        
        Private columnComUriageNobiRitsu As Global.System.Data.DataColumn
        
        Private columnComUriageNobiRitsuText As Global.System.Data.DataColumn
        
        Private columnComTogetsuGenkaiRieki As Global.System.Data.DataColumn
        
        Private columnComTogetsuKoteiHi As Global.System.Data.DataColumn
        
        Private columnComTogetsuSashihikiGaku As Global.System.Data.DataColumn
        
        Private columnComTogetsuSashihikiGakuText As Global.System.Data.DataColumn
        
        Private columnComRuikeiUriage As Global.System.Data.DataColumn
        
        Private columnComRuikeiZenkiKingakuUriage As Global.System.Data.DataColumn
        
        Private columnComRuikeiUriageNobiRitsu As Global.System.Data.DataColumn
        
        Private columnComRuikeiUriageNobiRitsuText As Global.System.Data.DataColumn
        
        Private columnComRuikeiGenkaiRieki As Global.System.Data.DataColumn
        
        Private columnComRuikeiKoteiHi As Global.System.Data.DataColumn
        
        Private columnComRuikeiSashihikiGaku As Global.System.Data.DataColumn
        
        Private columnComRuikeiSashihikiGakuText As Global.System.Data.DataColumn
        
        Private columnComKessanTokiUriage As Global.System.Data.DataColumn
        
        Private columnComKessanZenkiUriage As Global.System.Data.DataColumn
        
        Private columnComKessanUriageNobiRitsu As Global.System.Data.DataColumn
        
        Private columnComKessanUriageNobiRitsuText As Global.System.Data.DataColumn
        
        Private columnComKessanGenkaiRieki As Global.System.Data.DataColumn
        
        Private columnComKessanKoteiHi As Global.System.Data.DataColumn
        
        Private columnComKessanSashihikiGaku As Global.System.Data.DataColumn
        
        Private columnComKessanSashihikiGakuText As Global.System.Data.DataColumn
        
        Private columnComKessanGenkaiRiekiZogenGaku As Global.System.Data.DataColumn
        
        Private columnComKessanGenkaiRiekiZogenGakuText As Global.System.Data.DataColumn
        
        Private columnComKessanZenkiGenkaiRiekiRitsu As Global.System.Data.DataColumn
        
        Private columnComKessanTokiGenkaiRiekiRitsu As Global.System.Data.DataColumn
        
        Private columnComKessanTokiGenkaiRiekiRitsuText As Global.System.Data.DataColumn
        
        Private columnComKessanKoteiHiZogenGaku As Global.System.Data.DataColumn
        
        Private columnComKessanKoteiHiZogenGakuText As Global.System.Data.DataColumn
        
        Private columnComKessanJinkenHiZogenGaku As Global.System.Data.DataColumn
        
        Private columnComKessanJinkenHiZogenGakuText As Global.System.Data.DataColumn
        
        Private columnComKessanKosaiHiZogenGaku As Global.System.Data.DataColumn
        
        Private columnComKessanKosaiHiZogenGakuText As Global.System.Data.DataColumn
        
        Private columnComKessanShiharaiRisokuZogenGaku As Global.System.Data.DataColumn
        
        Private columnComKessanShiharaiRisokuZogenGakuText As Global.System.Data.DataColumn
        
        Private columnComKessanKeijoSonnekiZogenGaku As Global.System.Data.DataColumn
        
        Private columnComKessanKeijoSonnekiZogenGakuText As Global.System.Data.DataColumn
        
        Private columnComKessanKeijoSonneki As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiKb2HikakuSonnekiBunkitenHeader"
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
        Public ReadOnly Property HyojiJigyoNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyojiJigyoNendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiteiTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiteiTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyojiHeaderZenkiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyojiHeaderZenki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyojiHeaderTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyojiHeaderToki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComTogetsuUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComTogetsuUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComZenkiKingakuUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComZenkiKingakuUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComUriageNobiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComUriageNobiRitsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComUriageNobiRitsuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComUriageNobiRitsuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComTogetsuGenkaiRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComTogetsuGenkaiRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComTogetsuKoteiHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComTogetsuKoteiHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComTogetsuSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComTogetsuSashihikiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComTogetsuSashihikiGakuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComTogetsuSashihikiGakuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComRuikeiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComRuikeiUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComRuikeiZenkiKingakuUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComRuikeiZenkiKingakuUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComRuikeiUriageNobiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComRuikeiUriageNobiRitsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComRuikeiUriageNobiRitsuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComRuikeiUriageNobiRitsuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComRuikeiGenkaiRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComRuikeiGenkaiRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComRuikeiKoteiHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComRuikeiKoteiHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComRuikeiSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComRuikeiSashihikiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComRuikeiSashihikiGakuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComRuikeiSashihikiGakuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanTokiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanTokiUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanZenkiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanZenkiUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanUriageNobiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanUriageNobiRitsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanUriageNobiRitsuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanUriageNobiRitsuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanGenkaiRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanGenkaiRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanKoteiHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanKoteiHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanSashihikiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanSashihikiGakuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanSashihikiGakuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanGenkaiRiekiZogenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanGenkaiRiekiZogenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanGenkaiRiekiZogenGakuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanGenkaiRiekiZogenGakuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanZenkiGenkaiRiekiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanZenkiGenkaiRiekiRitsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanTokiGenkaiRiekiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanTokiGenkaiRiekiRitsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanTokiGenkaiRiekiRitsuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanTokiGenkaiRiekiRitsuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanKoteiHiZogenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanKoteiHiZogenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanKoteiHiZogenGakuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanKoteiHiZogenGakuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanJinkenHiZogenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanJinkenHiZogenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanJinkenHiZogenGakuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanJinkenHiZogenGakuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanKosaiHiZogenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanKosaiHiZogenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanKosaiHiZogenGakuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanKosaiHiZogenGakuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanShiharaiRisokuZogenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanShiharaiRisokuZogenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanShiharaiRisokuZogenGakuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanShiharaiRisokuZogenGakuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanKeijoSonnekiZogenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanKeijoSonnekiZogenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanKeijoSonnekiZogenGakuTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanKeijoSonnekiZogenGakuText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComKessanKeijoSonnekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComKessanKeijoSonneki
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKb2HikakuSonnekiBunkitenHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiKb2HikakuSonnekiBunkitenHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChanging As C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChanged As C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKb2HikakuSonnekiBunkitenHeaderRowDeleting As C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKb2HikakuSonnekiBunkitenHeaderRowDeleted As C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKb2HikakuSonnekiBunkitenHeaderRow(ByVal row As C_ZaiKb2HikakuSonnekiBunkitenHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKb2HikakuSonnekiBunkitenHeaderRow(ByVal HyojiJigyoNendo As Date, ByVal ShiteiTsukisu As Integer, ByVal HyojiHeaderZenki As String, ByVal HyojiHeaderToki As String, ByVal ComTogetsuUriage As String, ByVal ComZenkiKingakuUriage As String, ByVal ComUriageNobiRitsu As Decimal, ByVal ComUriageNobiRitsuText As String, ByVal ComTogetsuGenkaiRieki As String, ByVal ComTogetsuKoteiHi As Integer, ByVal ComTogetsuSashihikiGaku As Decimal, ByVal ComTogetsuSashihikiGakuText As String, ByVal ComRuikeiUriage As String, ByVal ComRuikeiZenkiKingakuUriage As String, ByVal ComRuikeiUriageNobiRitsu As Decimal, ByVal ComRuikeiUriageNobiRitsuText As String, ByVal ComRuikeiGenkaiRieki As String, ByVal ComRuikeiKoteiHi As Integer, ByVal ComRuikeiSashihikiGaku As Decimal, ByVal ComRuikeiSashihikiGakuText As String, ByVal ComKessanTokiUriage As String, ByVal ComKessanZenkiUriage As String, ByVal ComKessanUriageNobiRitsu As Decimal, ByVal ComKessanUriageNobiRitsuText As String, ByVal ComKessanGenkaiRieki As String, ByVal ComKessanKoteiHi As Integer, ByVal ComKessanSashihikiGaku As Decimal, ByVal ComKessanSashihikiGakuText As String, ByVal ComKessanGenkaiRiekiZogenGaku As Decimal, ByVal ComKessanGenkaiRiekiZogenGakuText As String, ByVal ComKessanZenkiGenkaiRiekiRitsu As Decimal, ByVal ComKessanTokiGenkaiRiekiRitsu As Decimal, ByVal ComKessanTokiGenkaiRiekiRitsuText As String, ByVal ComKessanKoteiHiZogenGaku As Decimal, ByVal ComKessanKoteiHiZogenGakuText As String, ByVal ComKessanJinkenHiZogenGaku As Decimal, ByVal ComKessanJinkenHiZogenGakuText As String, ByVal ComKessanKosaiHiZogenGaku As Decimal, ByVal ComKessanKosaiHiZogenGakuText As String, ByVal ComKessanShiharaiRisokuZogenGaku As Decimal, ByVal ComKessanShiharaiRisokuZogenGakuText As String, ByVal ComKessanKeijoSonnekiZogenGaku As Decimal, ByVal ComKessanKeijoSonnekiZogenGakuText As String, ByVal ComKessanKeijoSonneki As String) As C_ZaiKb2HikakuSonnekiBunkitenHeaderRow
            Dim rowC_ZaiKb2HikakuSonnekiBunkitenHeaderRow As C_ZaiKb2HikakuSonnekiBunkitenHeaderRow = CType(Me.NewRow,C_ZaiKb2HikakuSonnekiBunkitenHeaderRow)
            Dim columnValuesArray() As Object = New Object() {HyojiJigyoNendo, ShiteiTsukisu, HyojiHeaderZenki, HyojiHeaderToki, ComTogetsuUriage, ComZenkiKingakuUriage, ComUriageNobiRitsu, ComUriageNobiRitsuText, ComTogetsuGenkaiRieki, ComTogetsuKoteiHi, ComTogetsuSashihikiGaku, ComTogetsuSashihikiGakuText, ComRuikeiUriage, ComRuikeiZenkiKingakuUriage, ComRuikeiUriageNobiRitsu, ComRuikeiUriageNobiRitsuText, ComRuikeiGenkaiRieki, ComRuikeiKoteiHi, ComRuikeiSashihikiGaku, ComRuikeiSashihikiGakuText, ComKessanTokiUriage, ComKessanZenkiUriage, ComKessanUriageNobiRitsu, ComKessanUriageNobiRitsuText, ComKessanGenkaiRieki, ComKessanKoteiHi, ComKessanSashihikiGaku, ComKessanSashihikiGakuText, ComKessanGenkaiRiekiZogenGaku, ComKessanGenkaiRiekiZogenGakuText, ComKessanZenkiGenkaiRiekiRitsu, ComKessanTokiGenkaiRiekiRitsu, ComKessanTokiGenkaiRiekiRitsuText, ComKessanKoteiHiZogenGaku, ComKessanKoteiHiZogenGakuText, ComKessanJinkenHiZogenGaku, ComKessanJinkenHiZogenGakuText, ComKessanKosaiHiZogenGaku, ComKessanKosaiHiZogenGakuText, ComKessanShiharaiRisokuZogenGaku, ComKessanShiharaiRisokuZogenGakuText, ComKessanKeijoSonnekiZogenGaku, ComKessanKeijoSonnekiZogenGakuText, ComKessanKeijoSonneki}
            rowC_ZaiKb2HikakuSonnekiBunkitenHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKb2HikakuSonnekiBunkitenHeaderRow)
            Return rowC_ZaiKb2HikakuSonnekiBunkitenHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable = CType(MyBase.Clone,C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHyojiJigyoNendo = MyBase.Columns("HyojiJigyoNendo")
            Me.columnShiteiTsukisu = MyBase.Columns("ShiteiTsukisu")
            Me.columnHyojiHeaderZenki = MyBase.Columns("HyojiHeaderZenki")
            Me.columnHyojiHeaderToki = MyBase.Columns("HyojiHeaderToki")
            Me.columnComTogetsuUriage = MyBase.Columns("ComTogetsuUriage")
            Me.columnComZenkiKingakuUriage = MyBase.Columns("ComZenkiKingakuUriage")
            Me.columnComUriageNobiRitsu = MyBase.Columns("ComUriageNobiRitsu")
            Me.columnComUriageNobiRitsuText = MyBase.Columns("ComUriageNobiRitsuText")
            Me.columnComTogetsuGenkaiRieki = MyBase.Columns("ComTogetsuGenkaiRieki")
            Me.columnComTogetsuKoteiHi = MyBase.Columns("ComTogetsuKoteiHi")
            Me.columnComTogetsuSashihikiGaku = MyBase.Columns("ComTogetsuSashihikiGaku")
            Me.columnComTogetsuSashihikiGakuText = MyBase.Columns("ComTogetsuSashihikiGakuText")
            Me.columnComRuikeiUriage = MyBase.Columns("ComRuikeiUriage")
            Me.columnComRuikeiZenkiKingakuUriage = MyBase.Columns("ComRuikeiZenkiKingakuUriage")
            Me.columnComRuikeiUriageNobiRitsu = MyBase.Columns("ComRuikeiUriageNobiRitsu")
            Me.columnComRuikeiUriageNobiRitsuText = MyBase.Columns("ComRuikeiUriageNobiRitsuText")
            Me.columnComRuikeiGenkaiRieki = MyBase.Columns("ComRuikeiGenkaiRieki")
            Me.columnComRuikeiKoteiHi = MyBase.Columns("ComRuikeiKoteiHi")
            Me.columnComRuikeiSashihikiGaku = MyBase.Columns("ComRuikeiSashihikiGaku")
            Me.columnComRuikeiSashihikiGakuText = MyBase.Columns("ComRuikeiSashihikiGakuText")
            Me.columnComKessanTokiUriage = MyBase.Columns("ComKessanTokiUriage")
            Me.columnComKessanZenkiUriage = MyBase.Columns("ComKessanZenkiUriage")
            Me.columnComKessanUriageNobiRitsu = MyBase.Columns("ComKessanUriageNobiRitsu")
            Me.columnComKessanUriageNobiRitsuText = MyBase.Columns("ComKessanUriageNobiRitsuText")
            Me.columnComKessanGenkaiRieki = MyBase.Columns("ComKessanGenkaiRieki")
            Me.columnComKessanKoteiHi = MyBase.Columns("ComKessanKoteiHi")
            Me.columnComKessanSashihikiGaku = MyBase.Columns("ComKessanSashihikiGaku")
            Me.columnComKessanSashihikiGakuText = MyBase.Columns("ComKessanSashihikiGakuText")
            Me.columnComKessanGenkaiRiekiZogenGaku = MyBase.Columns("ComKessanGenkaiRiekiZogenGaku")
            Me.columnComKessanGenkaiRiekiZogenGakuText = MyBase.Columns("ComKessanGenkaiRiekiZogenGakuText")
            Me.columnComKessanZenkiGenkaiRiekiRitsu = MyBase.Columns("ComKessanZenkiGenkaiRiekiRitsu")
            Me.columnComKessanTokiGenkaiRiekiRitsu = MyBase.Columns("ComKessanTokiGenkaiRiekiRitsu")
            Me.columnComKessanTokiGenkaiRiekiRitsuText = MyBase.Columns("ComKessanTokiGenkaiRiekiRitsuText")
            Me.columnComKessanKoteiHiZogenGaku = MyBase.Columns("ComKessanKoteiHiZogenGaku")
            Me.columnComKessanKoteiHiZogenGakuText = MyBase.Columns("ComKessanKoteiHiZogenGakuText")
            Me.columnComKessanJinkenHiZogenGaku = MyBase.Columns("ComKessanJinkenHiZogenGaku")
            Me.columnComKessanJinkenHiZogenGakuText = MyBase.Columns("ComKessanJinkenHiZogenGakuText")
            Me.columnComKessanKosaiHiZogenGaku = MyBase.Columns("ComKessanKosaiHiZogenGaku")
            Me.columnComKessanKosaiHiZogenGakuText = MyBase.Columns("ComKessanKosaiHiZogenGakuText")
            Me.columnComKessanShiharaiRisokuZogenGaku = MyBase.Columns("ComKessanShiharaiRisokuZogenGaku")
            Me.columnComKessanShiharaiRisokuZogenGakuText = MyBase.Columns("ComKessanShiharaiRisokuZogenGakuText")
            Me.columnComKessanKeijoSonnekiZogenGaku = MyBase.Columns("ComKessanKeijoSonnekiZogenGaku")
            Me.columnComKessanKeijoSonnekiZogenGakuText = MyBase.Columns("ComKessanKeijoSonnekiZogenGakuText")
            Me.columnComKessanKeijoSonneki = MyBase.Columns("ComKessanKeijoSonneki")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHyojiJigyoNendo = New Global.System.Data.DataColumn("HyojiJigyoNendo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiJigyoNendo)
            Me.columnShiteiTsukisu = New Global.System.Data.DataColumn("ShiteiTsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiTsukisu)
            Me.columnHyojiHeaderZenki = New Global.System.Data.DataColumn("HyojiHeaderZenki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiHeaderZenki)
            Me.columnHyojiHeaderToki = New Global.System.Data.DataColumn("HyojiHeaderToki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiHeaderToki)
            Me.columnComTogetsuUriage = New Global.System.Data.DataColumn("ComTogetsuUriage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComTogetsuUriage)
            Me.columnComZenkiKingakuUriage = New Global.System.Data.DataColumn("ComZenkiKingakuUriage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComZenkiKingakuUriage)
            Me.columnComUriageNobiRitsu = New Global.System.Data.DataColumn("ComUriageNobiRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComUriageNobiRitsu)
            Me.columnComUriageNobiRitsuText = New Global.System.Data.DataColumn("ComUriageNobiRitsuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComUriageNobiRitsuText)
            Me.columnComTogetsuGenkaiRieki = New Global.System.Data.DataColumn("ComTogetsuGenkaiRieki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComTogetsuGenkaiRieki)
            Me.columnComTogetsuKoteiHi = New Global.System.Data.DataColumn("ComTogetsuKoteiHi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComTogetsuKoteiHi)
            Me.columnComTogetsuSashihikiGaku = New Global.System.Data.DataColumn("ComTogetsuSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComTogetsuSashihikiGaku)
            Me.columnComTogetsuSashihikiGakuText = New Global.System.Data.DataColumn("ComTogetsuSashihikiGakuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComTogetsuSashihikiGakuText)
            Me.columnComRuikeiUriage = New Global.System.Data.DataColumn("ComRuikeiUriage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRuikeiUriage)
            Me.columnComRuikeiZenkiKingakuUriage = New Global.System.Data.DataColumn("ComRuikeiZenkiKingakuUriage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRuikeiZenkiKingakuUriage)
            Me.columnComRuikeiUriageNobiRitsu = New Global.System.Data.DataColumn("ComRuikeiUriageNobiRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRuikeiUriageNobiRitsu)
            Me.columnComRuikeiUriageNobiRitsuText = New Global.System.Data.DataColumn("ComRuikeiUriageNobiRitsuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRuikeiUriageNobiRitsuText)
            Me.columnComRuikeiGenkaiRieki = New Global.System.Data.DataColumn("ComRuikeiGenkaiRieki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRuikeiGenkaiRieki)
            Me.columnComRuikeiKoteiHi = New Global.System.Data.DataColumn("ComRuikeiKoteiHi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRuikeiKoteiHi)
            Me.columnComRuikeiSashihikiGaku = New Global.System.Data.DataColumn("ComRuikeiSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRuikeiSashihikiGaku)
            Me.columnComRuikeiSashihikiGakuText = New Global.System.Data.DataColumn("ComRuikeiSashihikiGakuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComRuikeiSashihikiGakuText)
            Me.columnComKessanTokiUriage = New Global.System.Data.DataColumn("ComKessanTokiUriage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanTokiUriage)
            Me.columnComKessanZenkiUriage = New Global.System.Data.DataColumn("ComKessanZenkiUriage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanZenkiUriage)
            Me.columnComKessanUriageNobiRitsu = New Global.System.Data.DataColumn("ComKessanUriageNobiRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanUriageNobiRitsu)
            Me.columnComKessanUriageNobiRitsuText = New Global.System.Data.DataColumn("ComKessanUriageNobiRitsuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanUriageNobiRitsuText)
            Me.columnComKessanGenkaiRieki = New Global.System.Data.DataColumn("ComKessanGenkaiRieki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanGenkaiRieki)
            Me.columnComKessanKoteiHi = New Global.System.Data.DataColumn("ComKessanKoteiHi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanKoteiHi)
            Me.columnComKessanSashihikiGaku = New Global.System.Data.DataColumn("ComKessanSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanSashihikiGaku)
            Me.columnComKessanSashihikiGakuText = New Global.System.Data.DataColumn("ComKessanSashihikiGakuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanSashihikiGakuText)
            Me.columnComKessanGenkaiRiekiZogenGaku = New Global.System.Data.DataColumn("ComKessanGenkaiRiekiZogenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanGenkaiRiekiZogenGaku)
            Me.columnComKessanGenkaiRiekiZogenGakuText = New Global.System.Data.DataColumn("ComKessanGenkaiRiekiZogenGakuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanGenkaiRiekiZogenGakuText)
            Me.columnComKessanZenkiGenkaiRiekiRitsu = New Global.System.Data.DataColumn("ComKessanZenkiGenkaiRiekiRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanZenkiGenkaiRiekiRitsu)
            Me.columnComKessanTokiGenkaiRiekiRitsu = New Global.System.Data.DataColumn("ComKessanTokiGenkaiRiekiRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanTokiGenkaiRiekiRitsu)
            Me.columnComKessanTokiGenkaiRiekiRitsuText = New Global.System.Data.DataColumn("ComKessanTokiGenkaiRiekiRitsuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanTokiGenkaiRiekiRitsuText)
            Me.columnComKessanKoteiHiZogenGaku = New Global.System.Data.DataColumn("ComKessanKoteiHiZogenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanKoteiHiZogenGaku)
            Me.columnComKessanKoteiHiZogenGakuText = New Global.System.Data.DataColumn("ComKessanKoteiHiZogenGakuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanKoteiHiZogenGakuText)
            Me.columnComKessanJinkenHiZogenGaku = New Global.System.Data.DataColumn("ComKessanJinkenHiZogenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanJinkenHiZogenGaku)
            Me.columnComKessanJinkenHiZogenGakuText = New Global.System.Data.DataColumn("ComKessanJinkenHiZogenGakuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanJinkenHiZogenGakuText)
            Me.columnComKessanKosaiHiZogenGaku = New Global.System.Data.DataColumn("ComKessanKosaiHiZogenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanKosaiHiZogenGaku)
            Me.columnComKessanKosaiHiZogenGakuText = New Global.System.Data.DataColumn("ComKessanKosaiHiZogenGakuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanKosaiHiZogenGakuText)
            Me.columnComKessanShiharaiRisokuZogenGaku = New Global.System.Data.DataColumn("ComKessanShiharaiRisokuZogenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanShiharaiRisokuZogenGaku)
            Me.columnComKessanShiharaiRisokuZogenGakuText = New Global.System.Data.DataColumn("ComKessanShiharaiRisokuZogenGakuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanShiharaiRisokuZogenGakuText)
            Me.columnComKessanKeijoSonnekiZogenGaku = New Global.System.Data.DataColumn("ComKessanKeijoSonnekiZogenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanKeijoSonnekiZogenGaku)
            Me.columnComKessanKeijoSonnekiZogenGakuText = New Global.System.Data.DataColumn("ComKessanKeijoSonnekiZogenGakuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanKeijoSonnekiZogenGakuText)
            Me.columnComKessanKeijoSonneki = New Global.System.Data.DataColumn("ComKessanKeijoSonneki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComKessanKeijoSonneki)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiKb2HikakuSonnekiBunkitenHeaderRow() As C_ZaiKb2HikakuSonnekiBunkitenHeaderRow
            Return CType(Me.NewRow,C_ZaiKb2HikakuSonnekiBunkitenHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiKb2HikakuSonnekiBunkitenHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiKb2HikakuSonnekiBunkitenHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChanged(Me, New C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEvent(CType(e.Row,C_ZaiKb2HikakuSonnekiBunkitenHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChanging(Me, New C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEvent(CType(e.Row,C_ZaiKb2HikakuSonnekiBunkitenHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiKb2HikakuSonnekiBunkitenHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKb2HikakuSonnekiBunkitenHeaderRowDeleted(Me, New C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEvent(CType(e.Row,C_ZaiKb2HikakuSonnekiBunkitenHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiKb2HikakuSonnekiBunkitenHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKb2HikakuSonnekiBunkitenHeaderRowDeleting(Me, New C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEvent(CType(e.Row,C_ZaiKb2HikakuSonnekiBunkitenHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiKb2HikakuSonnekiBunkitenHeaderRow(ByVal row As C_ZaiKb2HikakuSonnekiBunkitenHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiKb2HikakuSonnekiBunkitenHeaderData = New CZaiKb2HikakuSonnekiBunkitenHeaderData()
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
            attribute2.FixedValue = "C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable"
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
    Partial Public Class C_ZaiKb2HikakuSonnekiBunkitenHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiKb2HikakuSonnekiBunkitenHeader As C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader = CType(Me.Table,C_ZaiKb2HikakuSonnekiBunkitenHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiJigyoNendo() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiJigyoNendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyojiJigyoNendo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiJigyoNendoColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'HyojiJigyoNendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiteiTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ShiteiTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ShiteiTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiteiTsukisu() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ShiteiTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ShiteiTsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ShiteiTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiHeaderZenki() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderZenkiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderZenkiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyojiHeaderZenki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderZenkiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'HyojiHeaderZenki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderZenkiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiHeaderToki() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyojiHeaderToki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'HyojiHeaderToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComTogetsuUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComTogetsuUriage() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComTogetsuUriage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComZenkiKingakuUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComZenkiKingakuUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComZenkiKingakuUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComZenkiKingakuUriage() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComZenkiKingakuUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComZenkiKingakuUriage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComZenkiKingakuUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComUriageNobiRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComUriageNobiRitsu() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComUriageNobiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComUriageNobiRitsuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComUriageNobiRitsuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComUriageNobiRitsuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComTogetsuGenkaiRieki() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuGenkaiRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuGenkaiRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComTogetsuGenkaiRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuGenkaiRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComTogetsuGenkaiRieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuGenkaiRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComTogetsuKoteiHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuKoteiHiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuKoteiHiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComTogetsuKoteiHi() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuKoteiHiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComTogetsuKoteiHi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuKoteiHiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComTogetsuSashihikiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComTogetsuSashihikiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComTogetsuSashihikiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComTogetsuSashihikiGakuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComTogetsuSashihikiGakuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComTogetsuSashihikiGakuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComRuikeiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComRuikeiUriage() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComRuikeiUriage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComRuikeiZenkiKingakuUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiZenkiKingakuUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiZenkiKingakuUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComRuikeiZenkiKingakuUriage() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiZenkiKingakuUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComRuikeiZenkiKingakuUriage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiZenkiKingakuUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComRuikeiUriageNobiRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComRuikeiUriageNobiRitsu() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComRuikeiUriageNobiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComRuikeiUriageNobiRitsuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComRuikeiUriageNobiRitsuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComRuikeiUriageNobiRitsuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComRuikeiGenkaiRieki() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiGenkaiRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiGenkaiRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComRuikeiGenkaiRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiGenkaiRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComRuikeiGenkaiRieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiGenkaiRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComRuikeiKoteiHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiKoteiHiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiKoteiHiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComRuikeiKoteiHi() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiKoteiHiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComRuikeiKoteiHi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiKoteiHiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComRuikeiSashihikiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComRuikeiSashihikiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComRuikeiSashihikiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComRuikeiSashihikiGakuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComRuikeiSashihikiGakuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComRuikeiSashihikiGakuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanTokiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanTokiUriage() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanTokiUriage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanZenkiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanZenkiUriage() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanZenkiUriage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanUriageNobiRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanUriageNobiRitsu() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanUriageNobiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanUriageNobiRitsuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanUriageNobiRitsuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanUriageNobiRitsuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanGenkaiRieki() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanGenkaiRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanGenkaiRieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanKoteiHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanKoteiHi() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanKoteiHi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanSashihikiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanSashihikiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanSashihikiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanSashihikiGakuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanSashihikiGakuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanSashihikiGakuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanGenkaiRiekiZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanGenkaiRiekiZogenGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanGenkaiRiekiZogenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanGenkaiRiekiZogenGakuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanGenkaiRiekiZogenGakuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanGenkaiRiekiZogenGakuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanZenkiGenkaiRiekiRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiGenkaiRiekiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiGenkaiRiekiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanZenkiGenkaiRiekiRitsu() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiGenkaiRiekiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanZenkiGenkaiRiekiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiGenkaiRiekiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanTokiGenkaiRiekiRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanTokiGenkaiRiekiRitsu() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanTokiGenkaiRiekiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanTokiGenkaiRiekiRitsuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanTokiGenkaiRiekiRitsuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanTokiGenkaiRiekiRitsuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanKoteiHiZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanKoteiHiZogenGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanKoteiHiZogenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanKoteiHiZogenGakuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanKoteiHiZogenGakuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanKoteiHiZogenGakuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanJinkenHiZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanJinkenHiZogenGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanJinkenHiZogenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanJinkenHiZogenGakuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanJinkenHiZogenGakuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanJinkenHiZogenGakuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanKosaiHiZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanKosaiHiZogenGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanKosaiHiZogenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanKosaiHiZogenGakuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanKosaiHiZogenGakuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanKosaiHiZogenGakuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanShiharaiRisokuZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanShiharaiRisokuZogenGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanShiharaiRisokuZogenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanShiharaiRisokuZogenGakuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanShiharaiRisokuZogenGakuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanShiharaiRisokuZogenGakuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanKeijoSonnekiZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanKeijoSonnekiZogenGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanKeijoSonnekiZogenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanKeijoSonnekiZogenGakuText() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanKeijoSonnekiZogenGakuText() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanKeijoSonnekiZogenGakuText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NComKessanKeijoSonneki() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ComKessanKeijoSonneki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKb2HikakuSonnekiBunkitenHeader' にある列 'ComKessanKeijoSonneki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyojiJigyoNendoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiJigyoNendoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyojiJigyoNendoNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiJigyoNendoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiteiTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ShiteiTsukisuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiteiTsukisuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ShiteiTsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyojiHeaderZenkiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderZenkiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyojiHeaderZenkiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderZenkiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyojiHeaderTokiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderTokiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyojiHeaderTokiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.HyojiHeaderTokiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComTogetsuUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComTogetsuUriageNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComZenkiKingakuUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComZenkiKingakuUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComZenkiKingakuUriageNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComZenkiKingakuUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComUriageNobiRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComUriageNobiRitsuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComUriageNobiRitsuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComUriageNobiRitsuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComUriageNobiRitsuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComTogetsuGenkaiRiekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuGenkaiRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComTogetsuGenkaiRiekiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuGenkaiRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComTogetsuKoteiHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuKoteiHiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComTogetsuKoteiHiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuKoteiHiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComTogetsuSashihikiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComTogetsuSashihikiGakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComTogetsuSashihikiGakuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComTogetsuSashihikiGakuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComTogetsuSashihikiGakuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComRuikeiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComRuikeiUriageNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComRuikeiZenkiKingakuUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiZenkiKingakuUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComRuikeiZenkiKingakuUriageNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiZenkiKingakuUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComRuikeiUriageNobiRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComRuikeiUriageNobiRitsuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComRuikeiUriageNobiRitsuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComRuikeiUriageNobiRitsuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiUriageNobiRitsuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComRuikeiGenkaiRiekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiGenkaiRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComRuikeiGenkaiRiekiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiGenkaiRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComRuikeiKoteiHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiKoteiHiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComRuikeiKoteiHiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiKoteiHiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComRuikeiSashihikiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComRuikeiSashihikiGakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComRuikeiSashihikiGakuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComRuikeiSashihikiGakuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComRuikeiSashihikiGakuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanTokiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanTokiUriageNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanZenkiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanZenkiUriageNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanUriageNobiRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanUriageNobiRitsuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanUriageNobiRitsuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanUriageNobiRitsuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanUriageNobiRitsuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanGenkaiRiekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanGenkaiRiekiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanKoteiHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanKoteiHiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanSashihikiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanSashihikiGakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanSashihikiGakuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanSashihikiGakuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanSashihikiGakuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanGenkaiRiekiZogenGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanGenkaiRiekiZogenGakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanGenkaiRiekiZogenGakuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanGenkaiRiekiZogenGakuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanGenkaiRiekiZogenGakuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanZenkiGenkaiRiekiRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiGenkaiRiekiRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanZenkiGenkaiRiekiRitsuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanZenkiGenkaiRiekiRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanTokiGenkaiRiekiRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanTokiGenkaiRiekiRitsuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanTokiGenkaiRiekiRitsuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanTokiGenkaiRiekiRitsuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanTokiGenkaiRiekiRitsuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanKoteiHiZogenGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanKoteiHiZogenGakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanKoteiHiZogenGakuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanKoteiHiZogenGakuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKoteiHiZogenGakuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanJinkenHiZogenGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanJinkenHiZogenGakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanJinkenHiZogenGakuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanJinkenHiZogenGakuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanJinkenHiZogenGakuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanKosaiHiZogenGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanKosaiHiZogenGakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanKosaiHiZogenGakuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanKosaiHiZogenGakuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKosaiHiZogenGakuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanShiharaiRisokuZogenGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanShiharaiRisokuZogenGakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanShiharaiRisokuZogenGakuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanShiharaiRisokuZogenGakuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanShiharaiRisokuZogenGakuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanKeijoSonnekiZogenGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanKeijoSonnekiZogenGakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanKeijoSonnekiZogenGakuTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanKeijoSonnekiZogenGakuTextNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiZogenGakuTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComKessanKeijoSonnekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComKessanKeijoSonnekiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkitenHeader.ComKessanKeijoSonnekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiKb2HikakuSonnekiBunkitenHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiKb2HikakuSonnekiBunkitenHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiKb2HikakuSonnekiBunkitenHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiKb2HikakuSonnekiBunkitenHeaderRow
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
