Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiKakuchoHojoKusData"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")>  _
Public Class ZaiKakuchoHojoKusData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiKakuchoHojoKusData"
    
    Private tableM_ZaiKakuchoHojoKus As M_ZaiKakuchoHojoKusDataTable
    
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
            If (Not (ds.Tables("M_ZaiKakuchoHojoKus")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiKakuchoHojoKusDataTable(ds.Tables("M_ZaiKakuchoHojoKus")))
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
    Public ReadOnly Property M_ZaiKakuchoHojoKus() As M_ZaiKakuchoHojoKusDataTable
        Get
            Return Me.tableM_ZaiKakuchoHojoKus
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
        Dim cln As ZaiKakuchoHojoKusData = CType(MyBase.Clone,ZaiKakuchoHojoKusData)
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
            If (Not (ds.Tables("M_ZaiKakuchoHojoKus")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiKakuchoHojoKusDataTable(ds.Tables("M_ZaiKakuchoHojoKus")))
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
        Me.tableM_ZaiKakuchoHojoKus = CType(MyBase.Tables("M_ZaiKakuchoHojoKus"),M_ZaiKakuchoHojoKusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiKakuchoHojoKus) Is Nothing) Then
                Me.tableM_ZaiKakuchoHojoKus.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_ZaiKakuchoHojoKus = New M_ZaiKakuchoHojoKusDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiKakuchoHojoKus)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiKakuchoHojoKus() As Boolean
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
        Dim ds As ZaiKakuchoHojoKusData = New ZaiKakuchoHojoKusData()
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
    Public Delegate Sub M_ZaiKakuchoHojoKusRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiKakuchoHojoKusRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_ZaiKakuchoHojoKusDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiKakuchoHojoKusRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnYochokinKinyuKikanName As Global.System.Data.DataColumn
        
        Private columnYochokinShitenName As Global.System.Data.DataColumn
        
        Private columnYochokinKind As Global.System.Data.DataColumn
        
        Private columnYochokinKozaCode As Global.System.Data.DataColumn
        
        Private columnYochokinTekiyo As Global.System.Data.DataColumn
        
        Private columnUketoriTegataBankName As Global.System.Data.DataColumn
        
        Private columnUketoriTegataShitenName As Global.System.Data.DataColumn
        
        Private columnUrikakekinAitesakiAddress As Global.System.Data.DataColumn
        
        Private columnUrikakekinTekiyo As Global.System.Data.DataColumn
        
        Private columnKaribaraikinAitesakiAddress As Global.System.Data.DataColumn
        
        Private columnKaribaraikinKankei As Global.System.Data.DataColumn
        
        Private columnKashitsukekinKankei As Global.System.Data.DataColumn
        
        Private columnKashitsukekinAddress As Global.System.Data.DataColumn
        
        Private columnTanaoroshiTekiyo As Global.System.Data.DataColumn
        
        Private columnYukashokenKbn As Global.System.Data.DataColumn
        
        Private columnYukashokenTekiyo As Global.System.Data.DataColumn
        
        Private columnShiharaiTegataBankName As Global.System.Data.DataColumn
        
        Private columnShiharaiTegataShitenName As Global.System.Data.DataColumn
        
        Private columnKaikakekinAitesakiAddress As Global.System.Data.DataColumn
        
        Private columnKaikakekinTekiyo As Global.System.Data.DataColumn
        
        Private columnKariukekinAitesakiAddress As Global.System.Data.DataColumn
        
        Private columnKariukekinKankei As Global.System.Data.DataColumn
        
        Private columnKariirekinKankei As Global.System.Data.DataColumn
        
        Private columnKariirekinAddress As Global.System.Data.DataColumn
        
        Private columnChidaiYachinBukkenAddress As Global.System.Data.DataColumn
        
        Private columnChidaiYachinKashinushiName As Global.System.Data.DataColumn
        
        Private columnChidaiYachinKashinushiAddress As Global.System.Data.DataColumn
        
        Private columnChidaiYachinFromTaishoKikan As Global.System.Data.DataColumn
        
        Private columnChidaiYachinToTaishoKikan As Global.System.Data.DataColumn
        
        Private columnChidaiYachinTekiyo As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiKakuchoHojoKus"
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
        Public ReadOnly Property KamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuNaibuID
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
        Public ReadOnly Property YochokinKinyuKikanNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYochokinKinyuKikanName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YochokinShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYochokinShitenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YochokinKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYochokinKind
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YochokinKozaCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYochokinKozaCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YochokinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYochokinTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UketoriTegataBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUketoriTegataBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UketoriTegataShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUketoriTegataShitenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UrikakekinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrikakekinAitesakiAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UrikakekinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrikakekinTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaribaraikinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaribaraikinAitesakiAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaribaraikinKankeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaribaraikinKankei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashitsukekinKankeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashitsukekinKankei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashitsukekinAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashitsukekinAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanaoroshiTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanaoroshiTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YukashokenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYukashokenKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YukashokenTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYukashokenTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiTegataBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTegataBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiTegataShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTegataShitenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaikakekinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaikakekinAitesakiAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaikakekinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaikakekinTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariukekinAitesakiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariukekinAitesakiAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariukekinKankeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariukekinKankei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariirekinKankeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariirekinKankei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariirekinAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariirekinAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinBukkenAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinBukkenAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinKashinushiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinKashinushiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinKashinushiAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinKashinushiAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinFromTaishoKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinFromTaishoKikan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinToTaishoKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinToTaishoKikan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChidaiYachinTekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChidaiYachinTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiKakuchoHojoKusRow
            Get
                Return CType(Me.Rows(index),M_ZaiKakuchoHojoKusRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKakuchoHojoKusRowChanging As M_ZaiKakuchoHojoKusRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKakuchoHojoKusRowChanged As M_ZaiKakuchoHojoKusRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKakuchoHojoKusRowDeleting As M_ZaiKakuchoHojoKusRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKakuchoHojoKusRowDeleted As M_ZaiKakuchoHojoKusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiKakuchoHojoKusRow(ByVal row As M_ZaiKakuchoHojoKusRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiKakuchoHojoKusRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer,  _
                    ByVal YochokinKinyuKikanName As String,  _
                    ByVal YochokinShitenName As String,  _
                    ByVal YochokinKind As String,  _
                    ByVal YochokinKozaCode As String,  _
                    ByVal YochokinTekiyo As String,  _
                    ByVal UketoriTegataBankName As String,  _
                    ByVal UketoriTegataShitenName As String,  _
                    ByVal UrikakekinAitesakiAddress As String,  _
                    ByVal UrikakekinTekiyo As String,  _
                    ByVal KaribaraikinAitesakiAddress As String,  _
                    ByVal KaribaraikinKankei As String,  _
                    ByVal KashitsukekinKankei As String,  _
                    ByVal KashitsukekinAddress As String,  _
                    ByVal TanaoroshiTekiyo As String,  _
                    ByVal YukashokenKbn As String,  _
                    ByVal YukashokenTekiyo As String,  _
                    ByVal ShiharaiTegataBankName As String,  _
                    ByVal ShiharaiTegataShitenName As String,  _
                    ByVal KaikakekinAitesakiAddress As String,  _
                    ByVal KaikakekinTekiyo As String,  _
                    ByVal KariukekinAitesakiAddress As String,  _
                    ByVal KariukekinKankei As String,  _
                    ByVal KariirekinKankei As String,  _
                    ByVal KariirekinAddress As String,  _
                    ByVal ChidaiYachinBukkenAddress As String,  _
                    ByVal ChidaiYachinKashinushiName As String,  _
                    ByVal ChidaiYachinKashinushiAddress As String,  _
                    ByVal ChidaiYachinFromTaishoKikan As Date,  _
                    ByVal ChidaiYachinToTaishoKikan As Date,  _
                    ByVal ChidaiYachinTekiyo As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_ZaiKakuchoHojoKusRow
            Dim rowM_ZaiKakuchoHojoKusRow As M_ZaiKakuchoHojoKusRow = CType(Me.NewRow,M_ZaiKakuchoHojoKusRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KamokuNaibuID, HojoNaibuID, YochokinKinyuKikanName, YochokinShitenName, YochokinKind, YochokinKozaCode, YochokinTekiyo, UketoriTegataBankName, UketoriTegataShitenName, UrikakekinAitesakiAddress, UrikakekinTekiyo, KaribaraikinAitesakiAddress, KaribaraikinKankei, KashitsukekinKankei, KashitsukekinAddress, TanaoroshiTekiyo, YukashokenKbn, YukashokenTekiyo, ShiharaiTegataBankName, ShiharaiTegataShitenName, KaikakekinAitesakiAddress, KaikakekinTekiyo, KariukekinAitesakiAddress, KariukekinKankei, KariirekinKankei, KariirekinAddress, ChidaiYachinBukkenAddress, ChidaiYachinKashinushiName, ChidaiYachinKashinushiAddress, ChidaiYachinFromTaishoKikan, ChidaiYachinToTaishoKikan, ChidaiYachinTekiyo, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_ZaiKakuchoHojoKusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiKakuchoHojoKusRow)
            Return rowM_ZaiKakuchoHojoKusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer) As M_ZaiKakuchoHojoKusRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, KamokuNaibuID, HojoNaibuID}),M_ZaiKakuchoHojoKusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiKakuchoHojoKusDataTable = CType(MyBase.Clone,M_ZaiKakuchoHojoKusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiKakuchoHojoKusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnYochokinKinyuKikanName = MyBase.Columns("YochokinKinyuKikanName")
            Me.columnYochokinShitenName = MyBase.Columns("YochokinShitenName")
            Me.columnYochokinKind = MyBase.Columns("YochokinKind")
            Me.columnYochokinKozaCode = MyBase.Columns("YochokinKozaCode")
            Me.columnYochokinTekiyo = MyBase.Columns("YochokinTekiyo")
            Me.columnUketoriTegataBankName = MyBase.Columns("UketoriTegataBankName")
            Me.columnUketoriTegataShitenName = MyBase.Columns("UketoriTegataShitenName")
            Me.columnUrikakekinAitesakiAddress = MyBase.Columns("UrikakekinAitesakiAddress")
            Me.columnUrikakekinTekiyo = MyBase.Columns("UrikakekinTekiyo")
            Me.columnKaribaraikinAitesakiAddress = MyBase.Columns("KaribaraikinAitesakiAddress")
            Me.columnKaribaraikinKankei = MyBase.Columns("KaribaraikinKankei")
            Me.columnKashitsukekinKankei = MyBase.Columns("KashitsukekinKankei")
            Me.columnKashitsukekinAddress = MyBase.Columns("KashitsukekinAddress")
            Me.columnTanaoroshiTekiyo = MyBase.Columns("TanaoroshiTekiyo")
            Me.columnYukashokenKbn = MyBase.Columns("YukashokenKbn")
            Me.columnYukashokenTekiyo = MyBase.Columns("YukashokenTekiyo")
            Me.columnShiharaiTegataBankName = MyBase.Columns("ShiharaiTegataBankName")
            Me.columnShiharaiTegataShitenName = MyBase.Columns("ShiharaiTegataShitenName")
            Me.columnKaikakekinAitesakiAddress = MyBase.Columns("KaikakekinAitesakiAddress")
            Me.columnKaikakekinTekiyo = MyBase.Columns("KaikakekinTekiyo")
            Me.columnKariukekinAitesakiAddress = MyBase.Columns("KariukekinAitesakiAddress")
            Me.columnKariukekinKankei = MyBase.Columns("KariukekinKankei")
            Me.columnKariirekinKankei = MyBase.Columns("KariirekinKankei")
            Me.columnKariirekinAddress = MyBase.Columns("KariirekinAddress")
            Me.columnChidaiYachinBukkenAddress = MyBase.Columns("ChidaiYachinBukkenAddress")
            Me.columnChidaiYachinKashinushiName = MyBase.Columns("ChidaiYachinKashinushiName")
            Me.columnChidaiYachinKashinushiAddress = MyBase.Columns("ChidaiYachinKashinushiAddress")
            Me.columnChidaiYachinFromTaishoKikan = MyBase.Columns("ChidaiYachinFromTaishoKikan")
            Me.columnChidaiYachinToTaishoKikan = MyBase.Columns("ChidaiYachinToTaishoKikan")
            Me.columnChidaiYachinTekiyo = MyBase.Columns("ChidaiYachinTekiyo")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKamokuNaibuID = New Global.System.Data.DataColumn("KamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnYochokinKinyuKikanName = New Global.System.Data.DataColumn("YochokinKinyuKikanName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinKinyuKikanName)
            Me.columnYochokinShitenName = New Global.System.Data.DataColumn("YochokinShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinShitenName)
            Me.columnYochokinKind = New Global.System.Data.DataColumn("YochokinKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinKind)
            Me.columnYochokinKozaCode = New Global.System.Data.DataColumn("YochokinKozaCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinKozaCode)
            Me.columnYochokinTekiyo = New Global.System.Data.DataColumn("YochokinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYochokinTekiyo)
            Me.columnUketoriTegataBankName = New Global.System.Data.DataColumn("UketoriTegataBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUketoriTegataBankName)
            Me.columnUketoriTegataShitenName = New Global.System.Data.DataColumn("UketoriTegataShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUketoriTegataShitenName)
            Me.columnUrikakekinAitesakiAddress = New Global.System.Data.DataColumn("UrikakekinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrikakekinAitesakiAddress)
            Me.columnUrikakekinTekiyo = New Global.System.Data.DataColumn("UrikakekinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrikakekinTekiyo)
            Me.columnKaribaraikinAitesakiAddress = New Global.System.Data.DataColumn("KaribaraikinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaribaraikinAitesakiAddress)
            Me.columnKaribaraikinKankei = New Global.System.Data.DataColumn("KaribaraikinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaribaraikinKankei)
            Me.columnKashitsukekinKankei = New Global.System.Data.DataColumn("KashitsukekinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashitsukekinKankei)
            Me.columnKashitsukekinAddress = New Global.System.Data.DataColumn("KashitsukekinAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashitsukekinAddress)
            Me.columnTanaoroshiTekiyo = New Global.System.Data.DataColumn("TanaoroshiTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanaoroshiTekiyo)
            Me.columnYukashokenKbn = New Global.System.Data.DataColumn("YukashokenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYukashokenKbn)
            Me.columnYukashokenTekiyo = New Global.System.Data.DataColumn("YukashokenTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYukashokenTekiyo)
            Me.columnShiharaiTegataBankName = New Global.System.Data.DataColumn("ShiharaiTegataBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTegataBankName)
            Me.columnShiharaiTegataShitenName = New Global.System.Data.DataColumn("ShiharaiTegataShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTegataShitenName)
            Me.columnKaikakekinAitesakiAddress = New Global.System.Data.DataColumn("KaikakekinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaikakekinAitesakiAddress)
            Me.columnKaikakekinTekiyo = New Global.System.Data.DataColumn("KaikakekinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaikakekinTekiyo)
            Me.columnKariukekinAitesakiAddress = New Global.System.Data.DataColumn("KariukekinAitesakiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariukekinAitesakiAddress)
            Me.columnKariukekinKankei = New Global.System.Data.DataColumn("KariukekinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariukekinKankei)
            Me.columnKariirekinKankei = New Global.System.Data.DataColumn("KariirekinKankei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariirekinKankei)
            Me.columnKariirekinAddress = New Global.System.Data.DataColumn("KariirekinAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariirekinAddress)
            Me.columnChidaiYachinBukkenAddress = New Global.System.Data.DataColumn("ChidaiYachinBukkenAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinBukkenAddress)
            Me.columnChidaiYachinKashinushiName = New Global.System.Data.DataColumn("ChidaiYachinKashinushiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinKashinushiName)
            Me.columnChidaiYachinKashinushiAddress = New Global.System.Data.DataColumn("ChidaiYachinKashinushiAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinKashinushiAddress)
            Me.columnChidaiYachinFromTaishoKikan = New Global.System.Data.DataColumn("ChidaiYachinFromTaishoKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinFromTaishoKikan)
            Me.columnChidaiYachinToTaishoKikan = New Global.System.Data.DataColumn("ChidaiYachinToTaishoKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinToTaishoKikan)
            Me.columnChidaiYachinTekiyo = New Global.System.Data.DataColumn("ChidaiYachinTekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChidaiYachinTekiyo)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnKamokuNaibuID, Me.columnHojoNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnKamokuNaibuID.AllowDBNull = false
            Me.columnHojoNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiKakuchoHojoKusRow() As M_ZaiKakuchoHojoKusRow
            Return CType(Me.NewRow,M_ZaiKakuchoHojoKusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiKakuchoHojoKusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiKakuchoHojoKusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiKakuchoHojoKusRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiKakuchoHojoKusRowChanged(Me, New M_ZaiKakuchoHojoKusRowChangeEvent(CType(e.Row,M_ZaiKakuchoHojoKusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiKakuchoHojoKusRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiKakuchoHojoKusRowChanging(Me, New M_ZaiKakuchoHojoKusRowChangeEvent(CType(e.Row,M_ZaiKakuchoHojoKusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiKakuchoHojoKusRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiKakuchoHojoKusRowDeleted(Me, New M_ZaiKakuchoHojoKusRowChangeEvent(CType(e.Row,M_ZaiKakuchoHojoKusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiKakuchoHojoKusRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiKakuchoHojoKusRowDeleting(Me, New M_ZaiKakuchoHojoKusRowChangeEvent(CType(e.Row,M_ZaiKakuchoHojoKusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiKakuchoHojoKusRow(ByVal row As M_ZaiKakuchoHojoKusRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiKakuchoHojoKusData = New ZaiKakuchoHojoKusData()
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
            attribute2.FixedValue = "M_ZaiKakuchoHojoKusDataTable"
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
    Public Class M_ZaiKakuchoHojoKusRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiKakuchoHojoKus As M_ZaiKakuchoHojoKusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiKakuchoHojoKus = CType(Me.Table,M_ZaiKakuchoHojoKusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKakuchoHojoKus.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKakuchoHojoKus.KamokuNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoNaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKakuchoHojoKus.HojoNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYochokinKinyuKikanName() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKinyuKikanNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKinyuKikanNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YochokinKinyuKikanName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKinyuKikanNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'YochokinKinyuKikanName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKinyuKikanNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYochokinShitenName() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.YochokinShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YochokinShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YochokinShitenName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.YochokinShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'YochokinShitenName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YochokinShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYochokinKind() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKindColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKindColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YochokinKind() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKindColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'YochokinKind' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKindColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYochokinKozaCode() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKozaCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKozaCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YochokinKozaCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKozaCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'YochokinKozaCode' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKozaCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYochokinTekiyo() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.YochokinTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YochokinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YochokinTekiyo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.YochokinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'YochokinTekiyo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YochokinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUketoriTegataBankName() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UketoriTegataBankName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'UketoriTegataBankName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUketoriTegataShitenName() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UketoriTegataShitenName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'UketoriTegataShitenName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUrikakekinAitesakiAddress() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.UrikakekinAitesakiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.UrikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UrikakekinAitesakiAddress() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.UrikakekinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'UrikakekinAitesakiAddress' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.UrikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUrikakekinTekiyo() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.UrikakekinTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.UrikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UrikakekinTekiyo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.UrikakekinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'UrikakekinTekiyo' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.UrikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaribaraikinAitesakiAddress() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinAitesakiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaribaraikinAitesakiAddress() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'KaribaraikinAitesakiAddress' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaribaraikinKankei() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinKankeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaribaraikinKankei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'KaribaraikinKankei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashitsukekinKankei() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinKankeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashitsukekinKankei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'KashitsukekinKankei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashitsukekinAddress() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashitsukekinAddress() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'KashitsukekinAddress' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanaoroshiTekiyo() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.TanaoroshiTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.TanaoroshiTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanaoroshiTekiyo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.TanaoroshiTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'TanaoroshiTekiyo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.TanaoroshiTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYukashokenKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.YukashokenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YukashokenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YukashokenKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.YukashokenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'YukashokenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YukashokenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYukashokenTekiyo() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.YukashokenTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YukashokenTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YukashokenTekiyo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.YukashokenTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'YukashokenTekiyo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.YukashokenTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTegataBankName() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTegataBankName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'ShiharaiTegataBankName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTegataShitenName() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTegataShitenName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'ShiharaiTegataShitenName' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaikakekinAitesakiAddress() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KaikakekinAitesakiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KaikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaikakekinAitesakiAddress() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.KaikakekinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'KaikakekinAitesakiAddress' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KaikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaikakekinTekiyo() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KaikakekinTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KaikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaikakekinTekiyo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.KaikakekinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'KaikakekinTekiyo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KaikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariukekinAitesakiAddress() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KariukekinAitesakiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KariukekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariukekinAitesakiAddress() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.KariukekinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'KariukekinAitesakiAddress' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KariukekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariukekinKankei() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KariukekinKankeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KariukekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariukekinKankei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.KariukekinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'KariukekinKankei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KariukekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariirekinKankei() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KariirekinKankeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KariirekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariirekinKankei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.KariirekinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'KariirekinKankei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KariirekinKankeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariirekinAddress() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.KariirekinAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KariirekinAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariirekinAddress() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.KariirekinAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'KariirekinAddress' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.KariirekinAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinBukkenAddress() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinBukkenAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinBukkenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChidaiYachinBukkenAddress() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinBukkenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'ChidaiYachinBukkenAddress' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinBukkenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinKashinushiName() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChidaiYachinKashinushiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'ChidaiYachinKashinushiName' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinKashinushiAddress() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChidaiYachinKashinushiAddress() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'ChidaiYachinKashinushiAddress' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinFromTaishoKikan() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinFromTaishoKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinFromTaishoKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChidaiYachinFromTaishoKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinFromTaishoKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'ChidaiYachinFromTaishoKikan' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinFromTaishoKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinToTaishoKikan() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinToTaishoKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinToTaishoKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChidaiYachinToTaishoKikan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinToTaishoKikanColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'ChidaiYachinToTaishoKikan' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinToTaishoKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChidaiYachinTekiyo() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChidaiYachinTekiyo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'ChidaiYachinTekiyo' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiKakuchoHojoKus.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKakuchoHojoKus.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'LastUpdateUserID' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiKakuchoHojoKus.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiKakuchoHojoKus.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKakuchoHojoKus' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKakuchoHojoKus.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYochokinKinyuKikanNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.YochokinKinyuKikanNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYochokinKinyuKikanNameNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKinyuKikanNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYochokinShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.YochokinShitenNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYochokinShitenNameNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.YochokinShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYochokinKindNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.YochokinKindColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYochokinKindNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKindColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYochokinKozaCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.YochokinKozaCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYochokinKozaCodeNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.YochokinKozaCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYochokinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.YochokinTekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYochokinTekiyoNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.YochokinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUketoriTegataBankNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataBankNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUketoriTegataBankNameNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataBankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUketoriTegataShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataShitenNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUketoriTegataShitenNameNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.UketoriTegataShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUrikakekinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.UrikakekinAitesakiAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUrikakekinAitesakiAddressNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.UrikakekinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUrikakekinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.UrikakekinTekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUrikakekinTekiyoNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.UrikakekinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaribaraikinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinAitesakiAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaribaraikinAitesakiAddressNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaribaraikinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinKankeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaribaraikinKankeiNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.KaribaraikinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashitsukekinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinKankeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashitsukekinKankeiNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashitsukekinAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashitsukekinAddressNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.KashitsukekinAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanaoroshiTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.TanaoroshiTekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanaoroshiTekiyoNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.TanaoroshiTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYukashokenKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.YukashokenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYukashokenKbnNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.YukashokenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYukashokenTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.YukashokenTekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYukashokenTekiyoNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.YukashokenTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiTegataBankNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataBankNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiTegataBankNameNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataBankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiTegataShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataShitenNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiTegataShitenNameNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.ShiharaiTegataShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaikakekinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.KaikakekinAitesakiAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaikakekinAitesakiAddressNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.KaikakekinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaikakekinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.KaikakekinTekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaikakekinTekiyoNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.KaikakekinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariukekinAitesakiAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.KariukekinAitesakiAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariukekinAitesakiAddressNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.KariukekinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariukekinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.KariukekinKankeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariukekinKankeiNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.KariukekinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariirekinKankeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.KariirekinKankeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariirekinKankeiNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.KariirekinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariirekinAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.KariirekinAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariirekinAddressNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.KariirekinAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinBukkenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinBukkenAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinBukkenAddressNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinBukkenAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinKashinushiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinKashinushiNameNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinKashinushiAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinKashinushiAddressNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinKashinushiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinFromTaishoKikanNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinFromTaishoKikanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinFromTaishoKikanNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinFromTaishoKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinToTaishoKikanNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinToTaishoKikanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinToTaishoKikanNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinToTaishoKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChidaiYachinTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinTekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChidaiYachinTekiyoNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.ChidaiYachinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKakuchoHojoKus.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiKakuchoHojoKus.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiKakuchoHojoKusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiKakuchoHojoKusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiKakuchoHojoKusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiKakuchoHojoKusRow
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
