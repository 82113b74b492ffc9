'------------------------------------------------------------------------------
' Typed DataSet CZaiKessanKomokuMeisaiData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiKessanKomokuMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiKessanKomokuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiKessanKomokuMeisaiData"
    
    Private tableC_ZaiKessanKomokuMeisai As C_ZaiKessanKomokuMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiKessanKomokuMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKessanKomokuMeisaiDataTable(ds.Tables("C_ZaiKessanKomokuMeisai")))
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
    Public ReadOnly Property C_ZaiKessanKomokuMeisai() As C_ZaiKessanKomokuMeisaiDataTable
        Get
            Return Me.tableC_ZaiKessanKomokuMeisai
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
        Dim cln As CZaiKessanKomokuMeisaiData = CType(MyBase.Clone,CZaiKessanKomokuMeisaiData)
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
            If (Not (ds.Tables("C_ZaiKessanKomokuMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKessanKomokuMeisaiDataTable(ds.Tables("C_ZaiKessanKomokuMeisai")))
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
        Me.tableC_ZaiKessanKomokuMeisai = CType(MyBase.Tables("C_ZaiKessanKomokuMeisai"),C_ZaiKessanKomokuMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiKessanKomokuMeisai) Is Nothing) Then
                Me.tableC_ZaiKessanKomokuMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiKessanKomokuMeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiKessanKomokuMeisai = New C_ZaiKessanKomokuMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiKessanKomokuMeisai)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiKessanKomokuMeisai() As Boolean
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
        Dim ds As CZaiKessanKomokuMeisaiData = New CZaiKessanKomokuMeisaiData()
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
    Public Delegate Sub C_ZaiKessanKomokuMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKessanKomokuMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiKessanKomokuMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKessanKomokuMeisaiRow)
        
        Private columnRyudoShisan As Global.System.Data.DataColumn
        
        Private columnGenkinYokin As Global.System.Data.DataColumn
        
        Private columnUketoriTegata As Global.System.Data.DataColumn
        
        Private columnUrikakekin As Global.System.Data.DataColumn
        
        Private columnTanaoroshiShikin As Global.System.Data.DataColumn
        
        Private columnKoteiShisan As Global.System.Data.DataColumn
        
        Private columnYukeiKoteiShisan As Global.System.Data.DataColumn
        
        Private columnTochi As Global.System.Data.DataColumn
        
        Private columnShisan As Global.System.Data.DataColumn
        
        Private columnRyudiFusai As Global.System.Data.DataColumn
        
        Private columnTankiKariire As Global.System.Data.DataColumn
        
        Private columnChokiKariire As Global.System.Data.DataColumn
        
        Private columnJunShisan As Global.System.Data.DataColumn
        
        Private columnWaribikiTegata As Global.System.Data.DataColumn
        
        Private columnUragakiTegata As Global.System.Data.DataColumn
        
        Private columnNinzu As Global.System.Data.DataColumn
        
        Private columnUriage As Global.System.Data.DataColumn
        
        Private columnUriageSoSoneki As Global.System.Data.DataColumn
        
        Private columnEigyoSoneki As Global.System.Data.DataColumn
        
        Private columnUketoriRieki As Global.System.Data.DataColumn
        
        Private columnShiharaiRisoku As Global.System.Data.DataColumn
        
        Private columnKeijoSoneki As Global.System.Data.DataColumn
        
        Private columnGenkaShokyaku As Global.System.Data.DataColumn
        
        Private columnZenkiShisan As Global.System.Data.DataColumn
        
        Private columnZenkiJunShisan As Global.System.Data.DataColumn
        
        Private columnZenkiUriage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiKessanKomokuMeisai"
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
        Public ReadOnly Property RyudoShisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRyudoShisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenkinYokinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenkinYokin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UketoriTegataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUketoriTegata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UrikakekinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrikakekin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanaoroshiShikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanaoroshiShikin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoteiShisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoteiShisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YukeiKoteiShisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYukeiKoteiShisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TochiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTochi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RyudiFusaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRyudiFusai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TankiKariireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTankiKariire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokiKariireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokiKariire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JunShisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJunShisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WaribikiTegataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaribikiTegata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UragakiTegataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUragakiTegata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriageSoSonekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageSoSoneki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EigyoSonekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEigyoSoneki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UketoriRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUketoriRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiRisokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiRisoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeijoSonekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeijoSoneki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenkaShokyakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenkaShokyaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiShisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiShisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiJunShisanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiJunShisan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiUriage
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKessanKomokuMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiKessanKomokuMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKessanKomokuMeisaiRowChanging As C_ZaiKessanKomokuMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKessanKomokuMeisaiRowChanged As C_ZaiKessanKomokuMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKessanKomokuMeisaiRowDeleting As C_ZaiKessanKomokuMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKessanKomokuMeisaiRowDeleted As C_ZaiKessanKomokuMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKessanKomokuMeisaiRow(ByVal row As C_ZaiKessanKomokuMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKessanKomokuMeisaiRow(ByVal RyudoShisan As String, ByVal GenkinYokin As Decimal, ByVal UketoriTegata As String, ByVal Urikakekin As Decimal, ByVal TanaoroshiShikin As Decimal, ByVal KoteiShisan As String, ByVal YukeiKoteiShisan As String, ByVal Tochi As String, ByVal Shisan As String, ByVal RyudiFusai As String, ByVal TankiKariire As String, ByVal ChokiKariire As String, ByVal JunShisan As String, ByVal WaribikiTegata As String, ByVal UragakiTegata As String, ByVal Ninzu As Integer, ByVal Uriage As String, ByVal UriageSoSoneki As String, ByVal EigyoSoneki As String, ByVal UketoriRieki As String, ByVal ShiharaiRisoku As Decimal, ByVal KeijoSoneki As String, ByVal GenkaShokyaku As String, ByVal ZenkiShisan As String, ByVal ZenkiJunShisan As String, ByVal ZenkiUriage As String) As C_ZaiKessanKomokuMeisaiRow
            Dim rowC_ZaiKessanKomokuMeisaiRow As C_ZaiKessanKomokuMeisaiRow = CType(Me.NewRow,C_ZaiKessanKomokuMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {RyudoShisan, GenkinYokin, UketoriTegata, Urikakekin, TanaoroshiShikin, KoteiShisan, YukeiKoteiShisan, Tochi, Shisan, RyudiFusai, TankiKariire, ChokiKariire, JunShisan, WaribikiTegata, UragakiTegata, Ninzu, Uriage, UriageSoSoneki, EigyoSoneki, UketoriRieki, ShiharaiRisoku, KeijoSoneki, GenkaShokyaku, ZenkiShisan, ZenkiJunShisan, ZenkiUriage}
            rowC_ZaiKessanKomokuMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKessanKomokuMeisaiRow)
            Return rowC_ZaiKessanKomokuMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiKessanKomokuMeisaiDataTable = CType(MyBase.Clone,C_ZaiKessanKomokuMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKessanKomokuMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRyudoShisan = MyBase.Columns("RyudoShisan")
            Me.columnGenkinYokin = MyBase.Columns("GenkinYokin")
            Me.columnUketoriTegata = MyBase.Columns("UketoriTegata")
            Me.columnUrikakekin = MyBase.Columns("Urikakekin")
            Me.columnTanaoroshiShikin = MyBase.Columns("TanaoroshiShikin")
            Me.columnKoteiShisan = MyBase.Columns("KoteiShisan")
            Me.columnYukeiKoteiShisan = MyBase.Columns("YukeiKoteiShisan")
            Me.columnTochi = MyBase.Columns("Tochi")
            Me.columnShisan = MyBase.Columns("Shisan")
            Me.columnRyudiFusai = MyBase.Columns("RyudiFusai")
            Me.columnTankiKariire = MyBase.Columns("TankiKariire")
            Me.columnChokiKariire = MyBase.Columns("ChokiKariire")
            Me.columnJunShisan = MyBase.Columns("JunShisan")
            Me.columnWaribikiTegata = MyBase.Columns("WaribikiTegata")
            Me.columnUragakiTegata = MyBase.Columns("UragakiTegata")
            Me.columnNinzu = MyBase.Columns("Ninzu")
            Me.columnUriage = MyBase.Columns("Uriage")
            Me.columnUriageSoSoneki = MyBase.Columns("UriageSoSoneki")
            Me.columnEigyoSoneki = MyBase.Columns("EigyoSoneki")
            Me.columnUketoriRieki = MyBase.Columns("UketoriRieki")
            Me.columnShiharaiRisoku = MyBase.Columns("ShiharaiRisoku")
            Me.columnKeijoSoneki = MyBase.Columns("KeijoSoneki")
            Me.columnGenkaShokyaku = MyBase.Columns("GenkaShokyaku")
            Me.columnZenkiShisan = MyBase.Columns("ZenkiShisan")
            Me.columnZenkiJunShisan = MyBase.Columns("ZenkiJunShisan")
            Me.columnZenkiUriage = MyBase.Columns("ZenkiUriage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRyudoShisan = New Global.System.Data.DataColumn("RyudoShisan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRyudoShisan)
            Me.columnGenkinYokin = New Global.System.Data.DataColumn("GenkinYokin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenkinYokin)
            Me.columnUketoriTegata = New Global.System.Data.DataColumn("UketoriTegata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUketoriTegata)
            Me.columnUrikakekin = New Global.System.Data.DataColumn("Urikakekin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrikakekin)
            Me.columnTanaoroshiShikin = New Global.System.Data.DataColumn("TanaoroshiShikin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanaoroshiShikin)
            Me.columnKoteiShisan = New Global.System.Data.DataColumn("KoteiShisan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoteiShisan)
            Me.columnYukeiKoteiShisan = New Global.System.Data.DataColumn("YukeiKoteiShisan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYukeiKoteiShisan)
            Me.columnTochi = New Global.System.Data.DataColumn("Tochi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTochi)
            Me.columnShisan = New Global.System.Data.DataColumn("Shisan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisan)
            Me.columnRyudiFusai = New Global.System.Data.DataColumn("RyudiFusai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRyudiFusai)
            Me.columnTankiKariire = New Global.System.Data.DataColumn("TankiKariire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTankiKariire)
            Me.columnChokiKariire = New Global.System.Data.DataColumn("ChokiKariire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokiKariire)
            Me.columnJunShisan = New Global.System.Data.DataColumn("JunShisan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJunShisan)
            Me.columnWaribikiTegata = New Global.System.Data.DataColumn("WaribikiTegata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaribikiTegata)
            Me.columnUragakiTegata = New Global.System.Data.DataColumn("UragakiTegata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUragakiTegata)
            Me.columnNinzu = New Global.System.Data.DataColumn("Ninzu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNinzu)
            Me.columnUriage = New Global.System.Data.DataColumn("Uriage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriage)
            Me.columnUriageSoSoneki = New Global.System.Data.DataColumn("UriageSoSoneki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageSoSoneki)
            Me.columnEigyoSoneki = New Global.System.Data.DataColumn("EigyoSoneki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEigyoSoneki)
            Me.columnUketoriRieki = New Global.System.Data.DataColumn("UketoriRieki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUketoriRieki)
            Me.columnShiharaiRisoku = New Global.System.Data.DataColumn("ShiharaiRisoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiRisoku)
            Me.columnKeijoSoneki = New Global.System.Data.DataColumn("KeijoSoneki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeijoSoneki)
            Me.columnGenkaShokyaku = New Global.System.Data.DataColumn("GenkaShokyaku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenkaShokyaku)
            Me.columnZenkiShisan = New Global.System.Data.DataColumn("ZenkiShisan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiShisan)
            Me.columnZenkiJunShisan = New Global.System.Data.DataColumn("ZenkiJunShisan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiJunShisan)
            Me.columnZenkiUriage = New Global.System.Data.DataColumn("ZenkiUriage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiUriage)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiKessanKomokuMeisaiRow() As C_ZaiKessanKomokuMeisaiRow
            Return CType(Me.NewRow,C_ZaiKessanKomokuMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiKessanKomokuMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiKessanKomokuMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiKessanKomokuMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKessanKomokuMeisaiRowChanged(Me, New C_ZaiKessanKomokuMeisaiRowChangeEvent(CType(e.Row,C_ZaiKessanKomokuMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiKessanKomokuMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKessanKomokuMeisaiRowChanging(Me, New C_ZaiKessanKomokuMeisaiRowChangeEvent(CType(e.Row,C_ZaiKessanKomokuMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiKessanKomokuMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKessanKomokuMeisaiRowDeleted(Me, New C_ZaiKessanKomokuMeisaiRowChangeEvent(CType(e.Row,C_ZaiKessanKomokuMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiKessanKomokuMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKessanKomokuMeisaiRowDeleting(Me, New C_ZaiKessanKomokuMeisaiRowChangeEvent(CType(e.Row,C_ZaiKessanKomokuMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiKessanKomokuMeisaiRow(ByVal row As C_ZaiKessanKomokuMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiKessanKomokuMeisaiData = New CZaiKessanKomokuMeisaiData()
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
            attribute2.FixedValue = "C_ZaiKessanKomokuMeisaiDataTable"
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
    Partial Public Class C_ZaiKessanKomokuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiKessanKomokuMeisai As C_ZaiKessanKomokuMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKessanKomokuMeisai = CType(Me.Table,C_ZaiKessanKomokuMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRyudoShisan() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.RyudoShisanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.RyudoShisanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RyudoShisan() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.RyudoShisanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'RyudoShisan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.RyudoShisanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkinYokin() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.GenkinYokinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.GenkinYokinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinYokin() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanKomokuMeisai.GenkinYokinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'GenkinYokin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.GenkinYokinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUketoriTegata() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.UketoriTegataColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UketoriTegataColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UketoriTegata() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.UketoriTegataColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'UketoriTegata' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UketoriTegataColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUrikakekin() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.UrikakekinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UrikakekinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Urikakekin() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanKomokuMeisai.UrikakekinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'Urikakekin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UrikakekinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanaoroshiShikin() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.TanaoroshiShikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.TanaoroshiShikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanaoroshiShikin() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanKomokuMeisai.TanaoroshiShikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'TanaoroshiShikin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.TanaoroshiShikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoteiShisan() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.KoteiShisanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.KoteiShisanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoteiShisan() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.KoteiShisanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'KoteiShisan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.KoteiShisanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYukeiKoteiShisan() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.YukeiKoteiShisanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.YukeiKoteiShisanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YukeiKoteiShisan() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.YukeiKoteiShisanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'YukeiKoteiShisan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.YukeiKoteiShisanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTochi() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.TochiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.TochiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tochi() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.TochiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'Tochi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.TochiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisan() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.ShisanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ShisanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shisan() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.ShisanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'Shisan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ShisanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRyudiFusai() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.RyudiFusaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.RyudiFusaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RyudiFusai() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.RyudiFusaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'RyudiFusai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.RyudiFusaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTankiKariire() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.TankiKariireColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.TankiKariireColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TankiKariire() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.TankiKariireColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'TankiKariire' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.TankiKariireColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChokiKariire() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.ChokiKariireColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ChokiKariireColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChokiKariire() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.ChokiKariireColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'ChokiKariire' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ChokiKariireColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJunShisan() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.JunShisanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.JunShisanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JunShisan() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.JunShisanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'JunShisan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.JunShisanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWaribikiTegata() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.WaribikiTegataColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.WaribikiTegataColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property WaribikiTegata() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.WaribikiTegataColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'WaribikiTegata' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.WaribikiTegataColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUragakiTegata() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.UragakiTegataColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UragakiTegataColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UragakiTegata() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.UragakiTegataColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'UragakiTegata' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UragakiTegataColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzu() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.NinzuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.NinzuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Ninzu() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKessanKomokuMeisai.NinzuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'Ninzu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.NinzuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.UriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.UriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'Uriage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageSoSoneki() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.UriageSoSonekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UriageSoSonekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageSoSoneki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.UriageSoSonekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'UriageSoSoneki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UriageSoSonekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEigyoSoneki() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.EigyoSonekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.EigyoSonekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EigyoSoneki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.EigyoSonekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'EigyoSoneki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.EigyoSonekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUketoriRieki() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.UketoriRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UketoriRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UketoriRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.UketoriRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'UketoriRieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.UketoriRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiRisoku() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.ShiharaiRisokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ShiharaiRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiRisoku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanKomokuMeisai.ShiharaiRisokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'ShiharaiRisoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ShiharaiRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeijoSoneki() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.KeijoSonekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.KeijoSonekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeijoSoneki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.KeijoSonekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'KeijoSoneki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.KeijoSonekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkaShokyaku() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.GenkaShokyakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.GenkaShokyakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkaShokyaku() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.GenkaShokyakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'GenkaShokyaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.GenkaShokyakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiShisan() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiShisanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiShisanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiShisan() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiShisanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'ZenkiShisan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiShisanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiJunShisan() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiJunShisanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiJunShisanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiJunShisan() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiJunShisanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'ZenkiJunShisan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiJunShisanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiUriage() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanKomokuMeisai' にある列 'ZenkiUriage' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRyudoShisanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.RyudoShisanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRyudoShisanNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.RyudoShisanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGenkinYokinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.GenkinYokinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGenkinYokinNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.GenkinYokinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUketoriTegataNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.UketoriTegataColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUketoriTegataNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.UketoriTegataColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUrikakekinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.UrikakekinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUrikakekinNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.UrikakekinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanaoroshiShikinNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.TanaoroshiShikinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanaoroshiShikinNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.TanaoroshiShikinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoteiShisanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.KoteiShisanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoteiShisanNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.KoteiShisanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYukeiKoteiShisanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.YukeiKoteiShisanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYukeiKoteiShisanNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.YukeiKoteiShisanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTochiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.TochiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTochiNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.TochiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.ShisanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.ShisanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRyudiFusaiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.RyudiFusaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRyudiFusaiNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.RyudiFusaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTankiKariireNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.TankiKariireColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTankiKariireNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.TankiKariireColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokiKariireNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.ChokiKariireColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokiKariireNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.ChokiKariireColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJunShisanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.JunShisanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJunShisanNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.JunShisanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWaribikiTegataNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.WaribikiTegataColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWaribikiTegataNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.WaribikiTegataColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUragakiTegataNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.UragakiTegataColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUragakiTegataNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.UragakiTegataColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNinzuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.NinzuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNinzuNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.NinzuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.UriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.UriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageSoSonekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.UriageSoSonekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageSoSonekiNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.UriageSoSonekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEigyoSonekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.EigyoSonekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEigyoSonekiNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.EigyoSonekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUketoriRiekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.UketoriRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUketoriRiekiNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.UketoriRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiRisokuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.ShiharaiRisokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiRisokuNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.ShiharaiRisokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeijoSonekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.KeijoSonekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeijoSonekiNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.KeijoSonekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGenkaShokyakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.GenkaShokyakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGenkaShokyakuNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.GenkaShokyakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiShisanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.ZenkiShisanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiShisanNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiShisanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiJunShisanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.ZenkiJunShisanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiJunShisanNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiJunShisanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanKomokuMeisai.ZenkiUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiUriageNull()
            Me(Me.tableC_ZaiKessanKomokuMeisai.ZenkiUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiKessanKomokuMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiKessanKomokuMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiKessanKomokuMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiKessanKomokuMeisaiRow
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
