'------------------------------------------------------------------------------
' Typed DataSet ZaiProjectChohyoNameData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiProjectChohyoNameData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ZaiProjectChohyoNameData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiProjectChohyoNameData"
    
    Private tableM_ZaiProjectChohyoName As M_ZaiProjectChohyoNameDataTable
    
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
            If (Not (ds.Tables("M_ZaiProjectChohyoName")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiProjectChohyoNameDataTable(ds.Tables("M_ZaiProjectChohyoName")))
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
    Public ReadOnly Property M_ZaiProjectChohyoName() As M_ZaiProjectChohyoNameDataTable
        Get
            Return Me.tableM_ZaiProjectChohyoName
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
        Dim cln As ZaiProjectChohyoNameData = CType(MyBase.Clone,ZaiProjectChohyoNameData)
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
            If (Not (ds.Tables("M_ZaiProjectChohyoName")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiProjectChohyoNameDataTable(ds.Tables("M_ZaiProjectChohyoName")))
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
        Me.tableM_ZaiProjectChohyoName = CType(MyBase.Tables("M_ZaiProjectChohyoName"),M_ZaiProjectChohyoNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiProjectChohyoName) Is Nothing) Then
                Me.tableM_ZaiProjectChohyoName.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ZaiProjectChohyoNameData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_ZaiProjectChohyoName = New M_ZaiProjectChohyoNameDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiProjectChohyoName)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiProjectChohyoName() As Boolean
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
        Dim ds As ZaiProjectChohyoNameData = New ZaiProjectChohyoNameData()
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
    Public Delegate Sub M_ZaiProjectChohyoNameRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiProjectChohyoNameRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_ZaiProjectChohyoNameDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiProjectChohyoNameRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnChohyoNameHaifugaku As Global.System.Data.DataColumn
        
        Private columnChohyoNameKanri As Global.System.Data.DataColumn
        
        Private columnWordNameKaishi As Global.System.Data.DataColumn
        
        Private columnWordNameShuryo As Global.System.Data.DataColumn
        
        Private columnChohyoNameYosan As Global.System.Data.DataColumn
        
        Private columnChohyoNameKanseiKanri As Global.System.Data.DataColumn
        
        Private columnColumnNameUriageDaka As Global.System.Data.DataColumn
        
        Private columnColumnNameSeizoGenka As Global.System.Data.DataColumn
        
        Private columnColumnNameUriageSoRieki As Global.System.Data.DataColumn
        
        Private columnChohyoNameGenkaRengetsu As Global.System.Data.DataColumn
        
        Private columnChohyoNameZandakaTangetsu As Global.System.Data.DataColumn
        
        Private columnChohyoNameHaifusaki As Global.System.Data.DataColumn
        
        Private columnChohyoNameDaicho As Global.System.Data.DataColumn
        
        Private columnChohyoNameGenka As Global.System.Data.DataColumn
        
        Private columnChohyoNameSonneki As Global.System.Data.DataColumn
        
        Private columnKeihiName1 As Global.System.Data.DataColumn
        
        Private columnKeihiName2 As Global.System.Data.DataColumn
        
        Private columnKeihiName3 As Global.System.Data.DataColumn
        
        Private columnKeihiName4 As Global.System.Data.DataColumn
        
        Private columnKeihiName5 As Global.System.Data.DataColumn
        
        Private columnKeihiName6 As Global.System.Data.DataColumn
        
        Private columnKeihiName7 As Global.System.Data.DataColumn
        
        Private columnKeihiName8 As Global.System.Data.DataColumn
        
        Private columnGenkaName As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiProjectChohyoName"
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
        Public ReadOnly Property ChohyoNameHaifugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNameHaifugaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChohyoNameKanriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNameKanri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WordNameKaishiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWordNameKaishi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WordNameShuryoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWordNameShuryo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChohyoNameYosanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNameYosan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChohyoNameKanseiKanriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNameKanseiKanri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColumnNameUriageDakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnNameUriageDaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColumnNameSeizoGenkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnNameSeizoGenka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColumnNameUriageSoRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumnNameUriageSoRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChohyoNameGenkaRengetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNameGenkaRengetsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChohyoNameZandakaTangetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNameZandakaTangetsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChohyoNameHaifusakiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNameHaifusaki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChohyoNameDaichoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNameDaicho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChohyoNameGenkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNameGenka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChohyoNameSonnekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoNameSonneki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeihiName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeihiName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeihiName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeihiName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeihiName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiName5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeihiName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiName6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeihiName7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiName7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeihiName8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeihiName8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenkaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenkaName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiProjectChohyoNameRow
            Get
                Return CType(Me.Rows(index),M_ZaiProjectChohyoNameRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiProjectChohyoNameRowChanging As M_ZaiProjectChohyoNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiProjectChohyoNameRowChanged As M_ZaiProjectChohyoNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiProjectChohyoNameRowDeleting As M_ZaiProjectChohyoNameRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiProjectChohyoNameRowDeleted As M_ZaiProjectChohyoNameRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiProjectChohyoNameRow(ByVal row As M_ZaiProjectChohyoNameRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiProjectChohyoNameRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChohyoNameHaifugaku As String, ByVal ChohyoNameKanri As String, ByVal WordNameKaishi As String, ByVal WordNameShuryo As String, ByVal ChohyoNameYosan As String, ByVal ChohyoNameKanseiKanri As String, ByVal ColumnNameUriageDaka As String, ByVal ColumnNameSeizoGenka As String, ByVal ColumnNameUriageSoRieki As String, ByVal ChohyoNameGenkaRengetsu As String, ByVal ChohyoNameZandakaTangetsu As String, ByVal ChohyoNameHaifusaki As String, ByVal ChohyoNameDaicho As String, ByVal ChohyoNameGenka As String, ByVal ChohyoNameSonneki As String, ByVal KeihiName1 As String, ByVal KeihiName2 As String, ByVal KeihiName3 As String, ByVal KeihiName4 As String, ByVal KeihiName5 As String, ByVal KeihiName6 As String, ByVal KeihiName7 As String, ByVal KeihiName8 As String, ByVal GenkaName As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_ZaiProjectChohyoNameRow
            Dim rowM_ZaiProjectChohyoNameRow As M_ZaiProjectChohyoNameRow = CType(Me.NewRow,M_ZaiProjectChohyoNameRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ChohyoNameHaifugaku, ChohyoNameKanri, WordNameKaishi, WordNameShuryo, ChohyoNameYosan, ChohyoNameKanseiKanri, ColumnNameUriageDaka, ColumnNameSeizoGenka, ColumnNameUriageSoRieki, ChohyoNameGenkaRengetsu, ChohyoNameZandakaTangetsu, ChohyoNameHaifusaki, ChohyoNameDaicho, ChohyoNameGenka, ChohyoNameSonneki, KeihiName1, KeihiName2, KeihiName3, KeihiName4, KeihiName5, KeihiName6, KeihiName7, KeihiName8, GenkaName, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_ZaiProjectChohyoNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiProjectChohyoNameRow)
            Return rowM_ZaiProjectChohyoNameRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_ZaiProjectChohyoNameRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_ZaiProjectChohyoNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiProjectChohyoNameDataTable = CType(MyBase.Clone,M_ZaiProjectChohyoNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiProjectChohyoNameDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnChohyoNameHaifugaku = MyBase.Columns("ChohyoNameHaifugaku")
            Me.columnChohyoNameKanri = MyBase.Columns("ChohyoNameKanri")
            Me.columnWordNameKaishi = MyBase.Columns("WordNameKaishi")
            Me.columnWordNameShuryo = MyBase.Columns("WordNameShuryo")
            Me.columnChohyoNameYosan = MyBase.Columns("ChohyoNameYosan")
            Me.columnChohyoNameKanseiKanri = MyBase.Columns("ChohyoNameKanseiKanri")
            Me.columnColumnNameUriageDaka = MyBase.Columns("ColumnNameUriageDaka")
            Me.columnColumnNameSeizoGenka = MyBase.Columns("ColumnNameSeizoGenka")
            Me.columnColumnNameUriageSoRieki = MyBase.Columns("ColumnNameUriageSoRieki")
            Me.columnChohyoNameGenkaRengetsu = MyBase.Columns("ChohyoNameGenkaRengetsu")
            Me.columnChohyoNameZandakaTangetsu = MyBase.Columns("ChohyoNameZandakaTangetsu")
            Me.columnChohyoNameHaifusaki = MyBase.Columns("ChohyoNameHaifusaki")
            Me.columnChohyoNameDaicho = MyBase.Columns("ChohyoNameDaicho")
            Me.columnChohyoNameGenka = MyBase.Columns("ChohyoNameGenka")
            Me.columnChohyoNameSonneki = MyBase.Columns("ChohyoNameSonneki")
            Me.columnKeihiName1 = MyBase.Columns("KeihiName1")
            Me.columnKeihiName2 = MyBase.Columns("KeihiName2")
            Me.columnKeihiName3 = MyBase.Columns("KeihiName3")
            Me.columnKeihiName4 = MyBase.Columns("KeihiName4")
            Me.columnKeihiName5 = MyBase.Columns("KeihiName5")
            Me.columnKeihiName6 = MyBase.Columns("KeihiName6")
            Me.columnKeihiName7 = MyBase.Columns("KeihiName7")
            Me.columnKeihiName8 = MyBase.Columns("KeihiName8")
            Me.columnGenkaName = MyBase.Columns("GenkaName")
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
            Me.columnChohyoNameHaifugaku = New Global.System.Data.DataColumn("ChohyoNameHaifugaku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNameHaifugaku)
            Me.columnChohyoNameKanri = New Global.System.Data.DataColumn("ChohyoNameKanri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNameKanri)
            Me.columnWordNameKaishi = New Global.System.Data.DataColumn("WordNameKaishi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWordNameKaishi)
            Me.columnWordNameShuryo = New Global.System.Data.DataColumn("WordNameShuryo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWordNameShuryo)
            Me.columnChohyoNameYosan = New Global.System.Data.DataColumn("ChohyoNameYosan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNameYosan)
            Me.columnChohyoNameKanseiKanri = New Global.System.Data.DataColumn("ChohyoNameKanseiKanri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNameKanseiKanri)
            Me.columnColumnNameUriageDaka = New Global.System.Data.DataColumn("ColumnNameUriageDaka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnNameUriageDaka)
            Me.columnColumnNameSeizoGenka = New Global.System.Data.DataColumn("ColumnNameSeizoGenka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnNameSeizoGenka)
            Me.columnColumnNameUriageSoRieki = New Global.System.Data.DataColumn("ColumnNameUriageSoRieki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumnNameUriageSoRieki)
            Me.columnChohyoNameGenkaRengetsu = New Global.System.Data.DataColumn("ChohyoNameGenkaRengetsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNameGenkaRengetsu)
            Me.columnChohyoNameZandakaTangetsu = New Global.System.Data.DataColumn("ChohyoNameZandakaTangetsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNameZandakaTangetsu)
            Me.columnChohyoNameHaifusaki = New Global.System.Data.DataColumn("ChohyoNameHaifusaki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNameHaifusaki)
            Me.columnChohyoNameDaicho = New Global.System.Data.DataColumn("ChohyoNameDaicho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNameDaicho)
            Me.columnChohyoNameGenka = New Global.System.Data.DataColumn("ChohyoNameGenka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNameGenka)
            Me.columnChohyoNameSonneki = New Global.System.Data.DataColumn("ChohyoNameSonneki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoNameSonneki)
            Me.columnKeihiName1 = New Global.System.Data.DataColumn("KeihiName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiName1)
            Me.columnKeihiName2 = New Global.System.Data.DataColumn("KeihiName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiName2)
            Me.columnKeihiName3 = New Global.System.Data.DataColumn("KeihiName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiName3)
            Me.columnKeihiName4 = New Global.System.Data.DataColumn("KeihiName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiName4)
            Me.columnKeihiName5 = New Global.System.Data.DataColumn("KeihiName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiName5)
            Me.columnKeihiName6 = New Global.System.Data.DataColumn("KeihiName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiName6)
            Me.columnKeihiName7 = New Global.System.Data.DataColumn("KeihiName7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiName7)
            Me.columnKeihiName8 = New Global.System.Data.DataColumn("KeihiName8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiName8)
            Me.columnGenkaName = New Global.System.Data.DataColumn("GenkaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenkaName)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiProjectChohyoNameRow() As M_ZaiProjectChohyoNameRow
            Return CType(Me.NewRow,M_ZaiProjectChohyoNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiProjectChohyoNameRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiProjectChohyoNameRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiProjectChohyoNameRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiProjectChohyoNameRowChanged(Me, New M_ZaiProjectChohyoNameRowChangeEvent(CType(e.Row,M_ZaiProjectChohyoNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiProjectChohyoNameRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiProjectChohyoNameRowChanging(Me, New M_ZaiProjectChohyoNameRowChangeEvent(CType(e.Row,M_ZaiProjectChohyoNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiProjectChohyoNameRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiProjectChohyoNameRowDeleted(Me, New M_ZaiProjectChohyoNameRowChangeEvent(CType(e.Row,M_ZaiProjectChohyoNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiProjectChohyoNameRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiProjectChohyoNameRowDeleting(Me, New M_ZaiProjectChohyoNameRowChangeEvent(CType(e.Row,M_ZaiProjectChohyoNameRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiProjectChohyoNameRow(ByVal row As M_ZaiProjectChohyoNameRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiProjectChohyoNameData = New ZaiProjectChohyoNameData()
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
            attribute2.FixedValue = "M_ZaiProjectChohyoNameDataTable"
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
    Partial Public Class M_ZaiProjectChohyoNameRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiProjectChohyoName As M_ZaiProjectChohyoNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiProjectChohyoName = CType(Me.Table,M_ZaiProjectChohyoNameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiProjectChohyoName.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNameHaifugaku() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifugakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifugakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNameHaifugaku() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifugakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ChohyoNameHaifugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifugakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNameKanri() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNameKanri() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ChohyoNameKanri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWordNameKaishi() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.WordNameKaishiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.WordNameKaishiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property WordNameKaishi() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.WordNameKaishiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'WordNameKaishi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.WordNameKaishiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NWordNameShuryo() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.WordNameShuryoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.WordNameShuryoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property WordNameShuryo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.WordNameShuryoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'WordNameShuryo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.WordNameShuryoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNameYosan() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameYosanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameYosanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNameYosan() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameYosanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ChohyoNameYosan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameYosanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNameKanseiKanri() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanseiKanriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanseiKanriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNameKanseiKanri() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanseiKanriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ChohyoNameKanseiKanri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanseiKanriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColumnNameUriageDaka() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageDakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageDakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ColumnNameUriageDaka() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageDakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ColumnNameUriageDaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageDakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColumnNameSeizoGenka() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ColumnNameSeizoGenkaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ColumnNameSeizoGenkaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ColumnNameSeizoGenka() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ColumnNameSeizoGenkaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ColumnNameSeizoGenka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ColumnNameSeizoGenkaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColumnNameUriageSoRieki() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageSoRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageSoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ColumnNameUriageSoRieki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageSoRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ColumnNameUriageSoRieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageSoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNameGenkaRengetsu() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaRengetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaRengetsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNameGenkaRengetsu() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaRengetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ChohyoNameGenkaRengetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaRengetsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNameZandakaTangetsu() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameZandakaTangetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameZandakaTangetsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNameZandakaTangetsu() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameZandakaTangetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ChohyoNameZandakaTangetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameZandakaTangetsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNameHaifusaki() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifusakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifusakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNameHaifusaki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifusakiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ChohyoNameHaifusaki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifusakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNameDaicho() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameDaichoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameDaichoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNameDaicho() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameDaichoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ChohyoNameDaicho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameDaichoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNameGenka() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNameGenka() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ChohyoNameGenka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoNameSonneki() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameSonnekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameSonnekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoNameSonneki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameSonnekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'ChohyoNameSonneki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameSonnekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeihiName1() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.KeihiName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiName1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.KeihiName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'KeihiName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeihiName2() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.KeihiName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiName2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.KeihiName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'KeihiName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeihiName3() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.KeihiName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiName3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.KeihiName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'KeihiName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeihiName4() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.KeihiName4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiName4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.KeihiName4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'KeihiName4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeihiName5() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.KeihiName5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiName5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.KeihiName5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'KeihiName5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeihiName6() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.KeihiName6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiName6() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.KeihiName6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'KeihiName6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeihiName7() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.KeihiName7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiName7() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.KeihiName7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'KeihiName7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeihiName8() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.KeihiName8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KeihiName8() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.KeihiName8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'KeihiName8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.KeihiName8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkaName() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.GenkaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.GenkaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkaName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.GenkaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'GenkaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.GenkaNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiProjectChohyoName.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiProjectChohyoName.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiProjectChohyoName.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiProjectChohyoName.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiProjectChohyoName' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiProjectChohyoName.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameHaifugakuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifugakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameHaifugakuNull()
            Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifugakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameKanriNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanriColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameKanriNull()
            Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanriColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWordNameKaishiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.WordNameKaishiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWordNameKaishiNull()
            Me(Me.tableM_ZaiProjectChohyoName.WordNameKaishiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWordNameShuryoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.WordNameShuryoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWordNameShuryoNull()
            Me(Me.tableM_ZaiProjectChohyoName.WordNameShuryoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameYosanNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ChohyoNameYosanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameYosanNull()
            Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameYosanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameKanseiKanriNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanseiKanriColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameKanseiKanriNull()
            Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameKanseiKanriColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumnNameUriageDakaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageDakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumnNameUriageDakaNull()
            Me(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageDakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumnNameSeizoGenkaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ColumnNameSeizoGenkaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumnNameSeizoGenkaNull()
            Me(Me.tableM_ZaiProjectChohyoName.ColumnNameSeizoGenkaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColumnNameUriageSoRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageSoRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColumnNameUriageSoRiekiNull()
            Me(Me.tableM_ZaiProjectChohyoName.ColumnNameUriageSoRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameGenkaRengetsuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaRengetsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameGenkaRengetsuNull()
            Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaRengetsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameZandakaTangetsuNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ChohyoNameZandakaTangetsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameZandakaTangetsuNull()
            Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameZandakaTangetsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameHaifusakiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifusakiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameHaifusakiNull()
            Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameHaifusakiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameDaichoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ChohyoNameDaichoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameDaichoNull()
            Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameDaichoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameGenkaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameGenkaNull()
            Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameGenkaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameSonnekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.ChohyoNameSonnekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameSonnekiNull()
            Me(Me.tableM_ZaiProjectChohyoName.ChohyoNameSonnekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeihiName1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.KeihiName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeihiName1Null()
            Me(Me.tableM_ZaiProjectChohyoName.KeihiName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeihiName2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.KeihiName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeihiName2Null()
            Me(Me.tableM_ZaiProjectChohyoName.KeihiName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeihiName3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.KeihiName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeihiName3Null()
            Me(Me.tableM_ZaiProjectChohyoName.KeihiName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeihiName4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.KeihiName4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeihiName4Null()
            Me(Me.tableM_ZaiProjectChohyoName.KeihiName4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeihiName5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.KeihiName5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeihiName5Null()
            Me(Me.tableM_ZaiProjectChohyoName.KeihiName5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeihiName6Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.KeihiName6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeihiName6Null()
            Me(Me.tableM_ZaiProjectChohyoName.KeihiName6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeihiName7Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.KeihiName7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeihiName7Null()
            Me(Me.tableM_ZaiProjectChohyoName.KeihiName7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeihiName8Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.KeihiName8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeihiName8Null()
            Me(Me.tableM_ZaiProjectChohyoName.KeihiName8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGenkaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.GenkaNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGenkaNameNull()
            Me(Me.tableM_ZaiProjectChohyoName.GenkaNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiProjectChohyoName.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiProjectChohyoName.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiProjectChohyoName.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiProjectChohyoName.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiProjectChohyoNameRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiProjectChohyoNameRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiProjectChohyoNameRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiProjectChohyoNameRow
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
