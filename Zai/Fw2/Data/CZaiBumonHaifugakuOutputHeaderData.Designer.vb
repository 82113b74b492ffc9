'------------------------------------------------------------------------------
' Typed DataSet CZaiBumonHaifugakuOutputHeaderData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiBumonHaifugakuOutputHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiBumonHaifugakuOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiBumonHaifugakuOutputHeaderData"
    
    Private tableC_ZaiBumonHaifugakuOutputHeader As C_ZaiBumonHaifugakuOutputHeaderDataTable
    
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
            If (Not (ds.Tables("C_ZaiBumonHaifugakuOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonHaifugakuOutputHeaderDataTable(ds.Tables("C_ZaiBumonHaifugakuOutputHeader")))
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
    Public ReadOnly Property C_ZaiBumonHaifugakuOutputHeader() As C_ZaiBumonHaifugakuOutputHeaderDataTable
        Get
            Return Me.tableC_ZaiBumonHaifugakuOutputHeader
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
        Dim cln As CZaiBumonHaifugakuOutputHeaderData = CType(MyBase.Clone,CZaiBumonHaifugakuOutputHeaderData)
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
            If (Not (ds.Tables("C_ZaiBumonHaifugakuOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonHaifugakuOutputHeaderDataTable(ds.Tables("C_ZaiBumonHaifugakuOutputHeader")))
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
        Me.tableC_ZaiBumonHaifugakuOutputHeader = CType(MyBase.Tables("C_ZaiBumonHaifugakuOutputHeader"),C_ZaiBumonHaifugakuOutputHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiBumonHaifugakuOutputHeader) Is Nothing) Then
                Me.tableC_ZaiBumonHaifugakuOutputHeader.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiBumonHaifugakuOutputHeaderData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiBumonHaifugakuOutputHeader = New C_ZaiBumonHaifugakuOutputHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiBumonHaifugakuOutputHeader)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiBumonHaifugakuOutputHeader() As Boolean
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
        Dim ds As CZaiBumonHaifugakuOutputHeaderData = New CZaiBumonHaifugakuOutputHeaderData()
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
    Public Delegate Sub C_ZaiBumonHaifugakuOutputHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonHaifugakuOutputHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiBumonHaifugakuOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonHaifugakuOutputHeaderRow)
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnTitleKbn As Global.System.Data.DataColumn
        
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnShoTitle As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoGGG As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoDD As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoGGG As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoDD As Global.System.Data.DataColumn
        
        Private columnTeishutsuGengo As Global.System.Data.DataColumn
        
        Private columnTeishutsuNen As Global.System.Data.DataColumn
        
        Private columnTeishutsuTsuki As Global.System.Data.DataColumn
        
        Private columnTanni As Global.System.Data.DataColumn
        
        Private columnHaifuGakuKbn As Global.System.Data.DataColumn
        
        Private columnBumonCode1 As Global.System.Data.DataColumn
        
        Private columnBumonName1 As Global.System.Data.DataColumn
        
        Private columnBumonCode2 As Global.System.Data.DataColumn
        
        Private columnBumonName2 As Global.System.Data.DataColumn
        
        Private columnBumonCode3 As Global.System.Data.DataColumn
        
        Private columnBumonName3 As Global.System.Data.DataColumn
        
        Private columnBumonCode4 As Global.System.Data.DataColumn
        
        Private columnBumonName4 As Global.System.Data.DataColumn
        
        Private columnBumonCode5 As Global.System.Data.DataColumn
        
        Private columnBumonName5 As Global.System.Data.DataColumn
        
        Private columnBumonCode6 As Global.System.Data.DataColumn
        
        Private columnBumonName6 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiBumonHaifugakuOutputHeader"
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
        Public ReadOnly Property TitleKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShoTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendoDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuGengo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonCode6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName6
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonHaifugakuOutputHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiBumonHaifugakuOutputHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonHaifugakuOutputHeaderRowChanging As C_ZaiBumonHaifugakuOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonHaifugakuOutputHeaderRowChanged As C_ZaiBumonHaifugakuOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonHaifugakuOutputHeaderRowDeleting As C_ZaiBumonHaifugakuOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonHaifugakuOutputHeaderRowDeleted As C_ZaiBumonHaifugakuOutputHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiBumonHaifugakuOutputHeaderRow(ByVal row As C_ZaiBumonHaifugakuOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiBumonHaifugakuOutputHeaderRow(ByVal Renban As Integer, ByVal TitleKbn As Integer, ByVal Tsukisu As Integer, ByVal ShoTitle As String, ByVal FromJigyoNendoGGG As String, ByVal FromJigyoNendoYY As Integer, ByVal FromJigyoNendoMM As Integer, ByVal FromJigyoNendoDD As Integer, ByVal ToJigyoNendoGGG As String, ByVal ToJigyoNendoYY As Integer, ByVal ToJigyoNendoMM As Integer, ByVal ToJigyoNendoDD As Integer, ByVal TeishutsuGengo As String, ByVal TeishutsuNen As Integer, ByVal TeishutsuTsuki As Integer, ByVal Tanni As String, ByVal HaifuGakuKbn As String, ByVal BumonCode1 As String, ByVal BumonName1 As String, ByVal BumonCode2 As String, ByVal BumonName2 As String, ByVal BumonCode3 As String, ByVal BumonName3 As String, ByVal BumonCode4 As String, ByVal BumonName4 As String, ByVal BumonCode5 As String, ByVal BumonName5 As String, ByVal BumonCode6 As String, ByVal BumonName6 As String) As C_ZaiBumonHaifugakuOutputHeaderRow
            Dim rowC_ZaiBumonHaifugakuOutputHeaderRow As C_ZaiBumonHaifugakuOutputHeaderRow = CType(Me.NewRow,C_ZaiBumonHaifugakuOutputHeaderRow)
            Dim columnValuesArray() As Object = New Object() {Renban, TitleKbn, Tsukisu, ShoTitle, FromJigyoNendoGGG, FromJigyoNendoYY, FromJigyoNendoMM, FromJigyoNendoDD, ToJigyoNendoGGG, ToJigyoNendoYY, ToJigyoNendoMM, ToJigyoNendoDD, TeishutsuGengo, TeishutsuNen, TeishutsuTsuki, Tanni, HaifuGakuKbn, BumonCode1, BumonName1, BumonCode2, BumonName2, BumonCode3, BumonName3, BumonCode4, BumonName4, BumonCode5, BumonName5, BumonCode6, BumonName6}
            rowC_ZaiBumonHaifugakuOutputHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiBumonHaifugakuOutputHeaderRow)
            Return rowC_ZaiBumonHaifugakuOutputHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiBumonHaifugakuOutputHeaderDataTable = CType(MyBase.Clone,C_ZaiBumonHaifugakuOutputHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiBumonHaifugakuOutputHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnTitleKbn = MyBase.Columns("TitleKbn")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnShoTitle = MyBase.Columns("ShoTitle")
            Me.columnFromJigyoNendoGGG = MyBase.Columns("FromJigyoNendoGGG")
            Me.columnFromJigyoNendoYY = MyBase.Columns("FromJigyoNendoYY")
            Me.columnFromJigyoNendoMM = MyBase.Columns("FromJigyoNendoMM")
            Me.columnFromJigyoNendoDD = MyBase.Columns("FromJigyoNendoDD")
            Me.columnToJigyoNendoGGG = MyBase.Columns("ToJigyoNendoGGG")
            Me.columnToJigyoNendoYY = MyBase.Columns("ToJigyoNendoYY")
            Me.columnToJigyoNendoMM = MyBase.Columns("ToJigyoNendoMM")
            Me.columnToJigyoNendoDD = MyBase.Columns("ToJigyoNendoDD")
            Me.columnTeishutsuGengo = MyBase.Columns("TeishutsuGengo")
            Me.columnTeishutsuNen = MyBase.Columns("TeishutsuNen")
            Me.columnTeishutsuTsuki = MyBase.Columns("TeishutsuTsuki")
            Me.columnTanni = MyBase.Columns("Tanni")
            Me.columnHaifuGakuKbn = MyBase.Columns("HaifuGakuKbn")
            Me.columnBumonCode1 = MyBase.Columns("BumonCode1")
            Me.columnBumonName1 = MyBase.Columns("BumonName1")
            Me.columnBumonCode2 = MyBase.Columns("BumonCode2")
            Me.columnBumonName2 = MyBase.Columns("BumonName2")
            Me.columnBumonCode3 = MyBase.Columns("BumonCode3")
            Me.columnBumonName3 = MyBase.Columns("BumonName3")
            Me.columnBumonCode4 = MyBase.Columns("BumonCode4")
            Me.columnBumonName4 = MyBase.Columns("BumonName4")
            Me.columnBumonCode5 = MyBase.Columns("BumonCode5")
            Me.columnBumonName5 = MyBase.Columns("BumonName5")
            Me.columnBumonCode6 = MyBase.Columns("BumonCode6")
            Me.columnBumonName6 = MyBase.Columns("BumonName6")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnTitleKbn = New Global.System.Data.DataColumn("TitleKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleKbn)
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnShoTitle = New Global.System.Data.DataColumn("ShoTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoTitle)
            Me.columnFromJigyoNendoGGG = New Global.System.Data.DataColumn("FromJigyoNendoGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoGGG)
            Me.columnFromJigyoNendoYY = New Global.System.Data.DataColumn("FromJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoYY)
            Me.columnFromJigyoNendoMM = New Global.System.Data.DataColumn("FromJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoMM)
            Me.columnFromJigyoNendoDD = New Global.System.Data.DataColumn("FromJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoDD)
            Me.columnToJigyoNendoGGG = New Global.System.Data.DataColumn("ToJigyoNendoGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoGGG)
            Me.columnToJigyoNendoYY = New Global.System.Data.DataColumn("ToJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoYY)
            Me.columnToJigyoNendoMM = New Global.System.Data.DataColumn("ToJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoMM)
            Me.columnToJigyoNendoDD = New Global.System.Data.DataColumn("ToJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoDD)
            Me.columnTeishutsuGengo = New Global.System.Data.DataColumn("TeishutsuGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuGengo)
            Me.columnTeishutsuNen = New Global.System.Data.DataColumn("TeishutsuNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuNen)
            Me.columnTeishutsuTsuki = New Global.System.Data.DataColumn("TeishutsuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuTsuki)
            Me.columnTanni = New Global.System.Data.DataColumn("Tanni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanni)
            Me.columnHaifuGakuKbn = New Global.System.Data.DataColumn("HaifuGakuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuGakuKbn)
            Me.columnBumonCode1 = New Global.System.Data.DataColumn("BumonCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode1)
            Me.columnBumonName1 = New Global.System.Data.DataColumn("BumonName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName1)
            Me.columnBumonCode2 = New Global.System.Data.DataColumn("BumonCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode2)
            Me.columnBumonName2 = New Global.System.Data.DataColumn("BumonName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName2)
            Me.columnBumonCode3 = New Global.System.Data.DataColumn("BumonCode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode3)
            Me.columnBumonName3 = New Global.System.Data.DataColumn("BumonName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName3)
            Me.columnBumonCode4 = New Global.System.Data.DataColumn("BumonCode4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode4)
            Me.columnBumonName4 = New Global.System.Data.DataColumn("BumonName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName4)
            Me.columnBumonCode5 = New Global.System.Data.DataColumn("BumonCode5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode5)
            Me.columnBumonName5 = New Global.System.Data.DataColumn("BumonName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName5)
            Me.columnBumonCode6 = New Global.System.Data.DataColumn("BumonCode6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode6)
            Me.columnBumonName6 = New Global.System.Data.DataColumn("BumonName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName6)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiBumonHaifugakuOutputHeaderRow() As C_ZaiBumonHaifugakuOutputHeaderRow
            Return CType(Me.NewRow,C_ZaiBumonHaifugakuOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiBumonHaifugakuOutputHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiBumonHaifugakuOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiBumonHaifugakuOutputHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHaifugakuOutputHeaderRowChanged(Me, New C_ZaiBumonHaifugakuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonHaifugakuOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonHaifugakuOutputHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHaifugakuOutputHeaderRowChanging(Me, New C_ZaiBumonHaifugakuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonHaifugakuOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonHaifugakuOutputHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHaifugakuOutputHeaderRowDeleted(Me, New C_ZaiBumonHaifugakuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonHaifugakuOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonHaifugakuOutputHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonHaifugakuOutputHeaderRowDeleting(Me, New C_ZaiBumonHaifugakuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiBumonHaifugakuOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiBumonHaifugakuOutputHeaderRow(ByVal row As C_ZaiBumonHaifugakuOutputHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiBumonHaifugakuOutputHeaderData = New CZaiBumonHaifugakuOutputHeaderData()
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
            attribute2.FixedValue = "C_ZaiBumonHaifugakuOutputHeaderDataTable"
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
    Partial Public Class C_ZaiBumonHaifugakuOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiBumonHaifugakuOutputHeader As C_ZaiBumonHaifugakuOutputHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiBumonHaifugakuOutputHeader = CType(Me.Table,C_ZaiBumonHaifugakuOutputHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Renban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.RenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'Renban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTitleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TitleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TitleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TitleKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TitleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'TitleKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TitleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsukisu() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'Tsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShoTitle() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ShoTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ShoTitleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShoTitle() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ShoTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'ShoTitle' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ShoTitleColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoGGG() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'FromJigyoNendoGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoYY() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoYY() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'FromJigyoNendoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoMM() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoMM() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'FromJigyoNendoMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoDD() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoDD() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'FromJigyoNendoDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoGGG() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'ToJigyoNendoGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoYY() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoYY() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'ToJigyoNendoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoMM() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoMM() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'ToJigyoNendoMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoDD() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoDD() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'ToJigyoNendoDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuGengo() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuGengo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'TeishutsuGengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuNen() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuNen() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'TeishutsuNen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuTsuki() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'TeishutsuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanni() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TanniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TanniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tanni() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TanniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'Tanni' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TanniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuGakuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.HaifuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.HaifuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuGakuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.HaifuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'HaifuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.HaifuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonCode1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonCode2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonCode3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonCode4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonName4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonCode5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonName5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode6() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonCode6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName6() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonHaifugakuOutputHeader' にある列 'BumonName6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenbanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.RenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenbanNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.RenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTitleKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.TitleKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTitleKbnNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TitleKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.TsukisuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukisuNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShoTitleNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.ShoTitleColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShoTitleNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ShoTitleColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoGGGNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoYYNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoMMNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoDDNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.FromJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoGGGNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoYYNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoMMNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoDDNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.ToJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuGengoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuGengoNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuNenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuNenNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuTsukiNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TeishutsuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanniNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.TanniColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanniNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.TanniColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.HaifuGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuGakuKbnNull()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.HaifuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode1Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName1Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode2Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName2Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode3Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName3Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode4Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName4Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode5Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName5Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode6Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonCode6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName6Null()
            Me(Me.tableC_ZaiBumonHaifugakuOutputHeader.BumonName6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiBumonHaifugakuOutputHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiBumonHaifugakuOutputHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiBumonHaifugakuOutputHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiBumonHaifugakuOutputHeaderRow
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
