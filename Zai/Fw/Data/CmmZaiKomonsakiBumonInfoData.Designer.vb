'------------------------------------------------------------------------------
' Typed DataSet CmmZaiKomonsakiBumonInfoData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CmmZaiKomonsakiBumonInfoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CmmZaiKomonsakiBumonInfoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CmmZaiKomonsakiBumonInfoData"
    
    Private tableM_CmmZaiKomonsakiBumonInfo As M_CmmZaiKomonsakiBumonInfoDataTable
    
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
            If (Not (ds.Tables("M_CmmZaiKomonsakiBumonInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M_CmmZaiKomonsakiBumonInfoDataTable(ds.Tables("M_CmmZaiKomonsakiBumonInfo")))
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
    Public ReadOnly Property M_CmmZaiKomonsakiBumonInfo() As M_CmmZaiKomonsakiBumonInfoDataTable
        Get
            Return Me.tableM_CmmZaiKomonsakiBumonInfo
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
        Dim cln As CmmZaiKomonsakiBumonInfoData = CType(MyBase.Clone,CmmZaiKomonsakiBumonInfoData)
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
            If (Not (ds.Tables("M_CmmZaiKomonsakiBumonInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M_CmmZaiKomonsakiBumonInfoDataTable(ds.Tables("M_CmmZaiKomonsakiBumonInfo")))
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
        Me.tableM_CmmZaiKomonsakiBumonInfo = CType(MyBase.Tables("M_CmmZaiKomonsakiBumonInfo"),M_CmmZaiKomonsakiBumonInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_CmmZaiKomonsakiBumonInfo) Is Nothing) Then
                Me.tableM_CmmZaiKomonsakiBumonInfo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CmmZaiKomonsakiBumonInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_CmmZaiKomonsakiBumonInfo = New M_CmmZaiKomonsakiBumonInfoDataTable()
        MyBase.Tables.Add(Me.tableM_CmmZaiKomonsakiBumonInfo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_CmmZaiKomonsakiBumonInfo() As Boolean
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
        Dim ds As CmmZaiKomonsakiBumonInfoData = New CmmZaiKomonsakiBumonInfoData()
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
    Public Delegate Sub M_CmmZaiKomonsakiBumonInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As M_CmmZaiKomonsakiBumonInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_CmmZaiKomonsakiBumonInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmZaiKomonsakiBumonInfoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnBumonCode As Global.System.Data.DataColumn
        
        Private columnKyotsuhiBumon As Global.System.Data.DataColumn
        
        Private columnSortNumber As Global.System.Data.DataColumn
        
        Private columnBumonLevel As Global.System.Data.DataColumn
        
        Private columnParentBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnJigyoKbn As Global.System.Data.DataColumn
        
        Private columnBumonName As Global.System.Data.DataColumn
        
        Private columnMasterKbn As Global.System.Data.DataColumn
        
        Private columnTimeStampDate As Global.System.Data.DataColumn
        
        Private columnActionKbn As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnRenBan As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoEra As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoDD As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoEra As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoDD As Global.System.Data.DataColumn
        
        Private columnTeishutsuEra As Global.System.Data.DataColumn
        
        Private columnTeishutsuNen As Global.System.Data.DataColumn
        
        Private columnTeishutsuTsuki As Global.System.Data.DataColumn
        
        Private columnYosanKbn As Global.System.Data.DataColumn
        
        Private columnBumonCode1 As Global.System.Data.DataColumn
        
        Private columnBumonCode2 As Global.System.Data.DataColumn
        
        Private columnBumonCode3 As Global.System.Data.DataColumn
        
        Private columnBumonCode4 As Global.System.Data.DataColumn
        
        Private columnBumonCode5 As Global.System.Data.DataColumn
        
        Private columnBumonCode6 As Global.System.Data.DataColumn
        
        Private columnBumonName1 As Global.System.Data.DataColumn
        
        Private columnBumonName2 As Global.System.Data.DataColumn
        
        Private columnBumonName3 As Global.System.Data.DataColumn
        
        Private columnBumonName4 As Global.System.Data.DataColumn
        
        Private columnBumonName5 As Global.System.Data.DataColumn
        
        Private columnBumonName6 As Global.System.Data.DataColumn
        
        Private columnJimushoName As Global.System.Data.DataColumn
        
        Private columnHaifuGakuKbn As Global.System.Data.DataColumn
        
        Private columnSetteiKbn As Global.System.Data.DataColumn
        
        Private columnFurigana As Global.System.Data.DataColumn
        
        Private columnInyoKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnGyoKbn As Global.System.Data.DataColumn
        
        Private columnKamokuTotalSeifuKbn As Global.System.Data.DataColumn
        
        Private columnKamokuCodeChar As Global.System.Data.DataColumn
        
        Private columnGokeiNaibuID As Global.System.Data.DataColumn
        
        Private columnHasseiKin1 As Global.System.Data.DataColumn
        
        Private columnHasseiKin2 As Global.System.Data.DataColumn
        
        Private columnHasseiKin3 As Global.System.Data.DataColumn
        
        Private columnHasseiKin4 As Global.System.Data.DataColumn
        
        Private columnHasseiKin5 As Global.System.Data.DataColumn
        
        Private columnRuikeiKin1 As Global.System.Data.DataColumn
        
        Private columnRuikeiKin2 As Global.System.Data.DataColumn
        
        Private columnRuikeiKin3 As Global.System.Data.DataColumn
        
        Private columnRuikeiKin4 As Global.System.Data.DataColumn
        
        Private columnRuikeiKin5 As Global.System.Data.DataColumn
        
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnHyojiName As Global.System.Data.DataColumn
        
        Private columnHojoCode As Global.System.Data.DataColumn
        
        Private columnShiyoKbn As Global.System.Data.DataColumn
        
        Private columnHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKanseiDate As Global.System.Data.DataColumn
        
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnProjectHaifuKijunCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_CmmZaiKomonsakiBumonInfo"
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
        Public ReadOnly Property BumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuID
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
        Public ReadOnly Property KyotsuhiBumonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyotsuhiBumon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SortNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParentBumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MasterKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeStampDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStampDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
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
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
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
        Public ReadOnly Property RenBanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenBan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoEra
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
        Public ReadOnly Property ToJigyoNendoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoEra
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
        Public ReadOnly Property TeishutsuEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuEra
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
        Public ReadOnly Property YosanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosanKbn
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
        Public ReadOnly Property BumonCode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode2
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
        Public ReadOnly Property BumonCode4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode4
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
        Public ReadOnly Property BumonCode6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonCode6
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
        Public ReadOnly Property BumonName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName2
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
        Public ReadOnly Property BumonName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName4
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
        Public ReadOnly Property BumonName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName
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
        Public ReadOnly Property SetteiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetteiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurigana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InyoKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoKamokuNaibuID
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
        Public ReadOnly Property KamokuTotalSeifuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuTotalSeifuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuCodeCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCodeChar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiKin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiKin1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiKin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiKin2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiKin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiKin3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiKin4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiKin4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiKin5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiKin5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKin1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKin2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKin3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKin4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKin4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKin5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKin5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KanseiDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanseiDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDate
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectHaifuKijunCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectHaifuKijunCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CmmZaiKomonsakiBumonInfoRow
            Get
                Return CType(Me.Rows(index),M_CmmZaiKomonsakiBumonInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmZaiKomonsakiBumonInfoRowChanging As M_CmmZaiKomonsakiBumonInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmZaiKomonsakiBumonInfoRowChanged As M_CmmZaiKomonsakiBumonInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmZaiKomonsakiBumonInfoRowDeleting As M_CmmZaiKomonsakiBumonInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_CmmZaiKomonsakiBumonInfoRowDeleted As M_CmmZaiKomonsakiBumonInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_CmmZaiKomonsakiBumonInfoRow(ByVal row As M_CmmZaiKomonsakiBumonInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_CmmZaiKomonsakiBumonInfoRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer, ByVal BumonCode As String, ByVal KyotsuhiBumon As String, ByVal SortNumber As Integer, ByVal BumonLevel As String, ByVal ParentBumonNaibuID As Integer, ByVal JigyoKbn As String, ByVal BumonName As String, ByVal MasterKbn As String, ByVal TimeStampDate As Date, ByVal ActionKbn As String, ByVal UserID As String, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, ByVal Code As String, ByVal Name As String, ByVal Tsukisu As Integer, ByVal RenBan As Integer, ByVal FromJigyoNendoEra As String, ByVal FromJigyoNendoYY As Integer, ByVal FromJigyoNendoMM As Integer, ByVal FromJigyoNendoDD As Integer, ByVal ToJigyoNendoEra As String, ByVal ToJigyoNendoYY As Integer, ByVal ToJigyoNendoMM As Integer, ByVal ToJigyoNendoDD As Integer, ByVal TeishutsuEra As String, ByVal TeishutsuNen As Integer, ByVal TeishutsuTsuki As Integer, ByVal YosanKbn As String, ByVal BumonCode1 As String, ByVal BumonCode2 As String, ByVal BumonCode3 As String, ByVal BumonCode4 As String, ByVal BumonCode5 As String, ByVal BumonCode6 As String, ByVal BumonName1 As String, ByVal BumonName2 As String, ByVal BumonName3 As String, ByVal BumonName4 As String, ByVal BumonName5 As String, ByVal BumonName6 As String, ByVal JimushoName As String, ByVal HaifuGakuKbn As String, ByVal SetteiKbn As String, ByVal Furigana As String, ByVal InyoKamokuNaibuID As Integer, ByVal GyoKbn As Integer, ByVal KamokuTotalSeifuKbn As String, ByVal KamokuCodeChar As String, ByVal GokeiNaibuID As Integer, ByVal HasseiKin1 As String, ByVal HasseiKin2 As String, ByVal HasseiKin3 As String, ByVal HasseiKin4 As String, ByVal HasseiKin5 As String, ByVal RuikeiKin1 As String, ByVal RuikeiKin2 As String, ByVal RuikeiKin3 As String, ByVal RuikeiKin4 As String, ByVal RuikeiKin5 As String, ByVal KamokuCode As Integer, ByVal HyojiName As String, ByVal HojoCode As String, ByVal ShiyoKbn As String, ByVal HojoShiyoKbn As Boolean, ByVal KanseiDate As String, ByVal DenpyoDate As Date, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date, ByVal ProjectHaifuKijunCode As String) As M_CmmZaiKomonsakiBumonInfoRow
            Dim rowM_CmmZaiKomonsakiBumonInfoRow As M_CmmZaiKomonsakiBumonInfoRow = CType(Me.NewRow,M_CmmZaiKomonsakiBumonInfoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, BumonNaibuID, BumonCode, KyotsuhiBumon, SortNumber, BumonLevel, ParentBumonNaibuID, JigyoKbn, BumonName, MasterKbn, TimeStampDate, ActionKbn, UserID, KamokuNaibuID, HojoNaibuID, Code, Name, Tsukisu, RenBan, FromJigyoNendoEra, FromJigyoNendoYY, FromJigyoNendoMM, FromJigyoNendoDD, ToJigyoNendoEra, ToJigyoNendoYY, ToJigyoNendoMM, ToJigyoNendoDD, TeishutsuEra, TeishutsuNen, TeishutsuTsuki, YosanKbn, BumonCode1, BumonCode2, BumonCode3, BumonCode4, BumonCode5, BumonCode6, BumonName1, BumonName2, BumonName3, BumonName4, BumonName5, BumonName6, JimushoName, HaifuGakuKbn, SetteiKbn, Furigana, InyoKamokuNaibuID, GyoKbn, KamokuTotalSeifuKbn, KamokuCodeChar, GokeiNaibuID, HasseiKin1, HasseiKin2, HasseiKin3, HasseiKin4, HasseiKin5, RuikeiKin1, RuikeiKin2, RuikeiKin3, RuikeiKin4, RuikeiKin5, KamokuCode, HyojiName, HojoCode, ShiyoKbn, HojoShiyoKbn, KanseiDate, DenpyoDate, RowVersion, LastUpdateUserID, LastUpdateTime, ProjectHaifuKijunCode}
            rowM_CmmZaiKomonsakiBumonInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_CmmZaiKomonsakiBumonInfoRow)
            Return rowM_CmmZaiKomonsakiBumonInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDBumonNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BumonNaibuID As Integer) As M_CmmZaiKomonsakiBumonInfoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, BumonNaibuID}),M_CmmZaiKomonsakiBumonInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmZaiKomonsakiBumonInfoDataTable = CType(MyBase.Clone,M_CmmZaiKomonsakiBumonInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmZaiKomonsakiBumonInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnKyotsuhiBumon = MyBase.Columns("KyotsuhiBumon")
            Me.columnSortNumber = MyBase.Columns("SortNumber")
            Me.columnBumonLevel = MyBase.Columns("BumonLevel")
            Me.columnParentBumonNaibuID = MyBase.Columns("ParentBumonNaibuID")
            Me.columnJigyoKbn = MyBase.Columns("JigyoKbn")
            Me.columnBumonName = MyBase.Columns("BumonName")
            Me.columnMasterKbn = MyBase.Columns("MasterKbn")
            Me.columnTimeStampDate = MyBase.Columns("TimeStampDate")
            Me.columnActionKbn = MyBase.Columns("ActionKbn")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnName = MyBase.Columns("Name")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnRenBan = MyBase.Columns("RenBan")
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
            Me.columnYosanKbn = MyBase.Columns("YosanKbn")
            Me.columnBumonCode1 = MyBase.Columns("BumonCode1")
            Me.columnBumonCode2 = MyBase.Columns("BumonCode2")
            Me.columnBumonCode3 = MyBase.Columns("BumonCode3")
            Me.columnBumonCode4 = MyBase.Columns("BumonCode4")
            Me.columnBumonCode5 = MyBase.Columns("BumonCode5")
            Me.columnBumonCode6 = MyBase.Columns("BumonCode6")
            Me.columnBumonName1 = MyBase.Columns("BumonName1")
            Me.columnBumonName2 = MyBase.Columns("BumonName2")
            Me.columnBumonName3 = MyBase.Columns("BumonName3")
            Me.columnBumonName4 = MyBase.Columns("BumonName4")
            Me.columnBumonName5 = MyBase.Columns("BumonName5")
            Me.columnBumonName6 = MyBase.Columns("BumonName6")
            Me.columnJimushoName = MyBase.Columns("JimushoName")
            Me.columnHaifuGakuKbn = MyBase.Columns("HaifuGakuKbn")
            Me.columnSetteiKbn = MyBase.Columns("SetteiKbn")
            Me.columnFurigana = MyBase.Columns("Furigana")
            Me.columnInyoKamokuNaibuID = MyBase.Columns("InyoKamokuNaibuID")
            Me.columnGyoKbn = MyBase.Columns("GyoKbn")
            Me.columnKamokuTotalSeifuKbn = MyBase.Columns("KamokuTotalSeifuKbn")
            Me.columnKamokuCodeChar = MyBase.Columns("KamokuCodeChar")
            Me.columnGokeiNaibuID = MyBase.Columns("GokeiNaibuID")
            Me.columnHasseiKin1 = MyBase.Columns("HasseiKin1")
            Me.columnHasseiKin2 = MyBase.Columns("HasseiKin2")
            Me.columnHasseiKin3 = MyBase.Columns("HasseiKin3")
            Me.columnHasseiKin4 = MyBase.Columns("HasseiKin4")
            Me.columnHasseiKin5 = MyBase.Columns("HasseiKin5")
            Me.columnRuikeiKin1 = MyBase.Columns("RuikeiKin1")
            Me.columnRuikeiKin2 = MyBase.Columns("RuikeiKin2")
            Me.columnRuikeiKin3 = MyBase.Columns("RuikeiKin3")
            Me.columnRuikeiKin4 = MyBase.Columns("RuikeiKin4")
            Me.columnRuikeiKin5 = MyBase.Columns("RuikeiKin5")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnHyojiName = MyBase.Columns("HyojiName")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnShiyoKbn = MyBase.Columns("ShiyoKbn")
            Me.columnHojoShiyoKbn = MyBase.Columns("HojoShiyoKbn")
            Me.columnKanseiDate = MyBase.Columns("KanseiDate")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnProjectHaifuKijunCode = MyBase.Columns("ProjectHaifuKijunCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnBumonCode = New Global.System.Data.DataColumn("BumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnKyotsuhiBumon = New Global.System.Data.DataColumn("KyotsuhiBumon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyotsuhiBumon)
            Me.columnSortNumber = New Global.System.Data.DataColumn("SortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNumber)
            Me.columnBumonLevel = New Global.System.Data.DataColumn("BumonLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonLevel)
            Me.columnParentBumonNaibuID = New Global.System.Data.DataColumn("ParentBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentBumonNaibuID)
            Me.columnJigyoKbn = New Global.System.Data.DataColumn("JigyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn)
            Me.columnBumonName = New Global.System.Data.DataColumn("BumonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName)
            Me.columnMasterKbn = New Global.System.Data.DataColumn("MasterKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterKbn)
            Me.columnTimeStampDate = New Global.System.Data.DataColumn("TimeStampDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStampDate)
            Me.columnActionKbn = New Global.System.Data.DataColumn("ActionKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKbn)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnKamokuNaibuID = New Global.System.Data.DataColumn("KamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnRenBan = New Global.System.Data.DataColumn("RenBan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenBan)
            Me.columnFromJigyoNendoEra = New Global.System.Data.DataColumn("FromJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoEra)
            Me.columnFromJigyoNendoYY = New Global.System.Data.DataColumn("FromJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoYY)
            Me.columnFromJigyoNendoMM = New Global.System.Data.DataColumn("FromJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoMM)
            Me.columnFromJigyoNendoDD = New Global.System.Data.DataColumn("FromJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoDD)
            Me.columnToJigyoNendoEra = New Global.System.Data.DataColumn("ToJigyoNendoEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoEra)
            Me.columnToJigyoNendoYY = New Global.System.Data.DataColumn("ToJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoYY)
            Me.columnToJigyoNendoMM = New Global.System.Data.DataColumn("ToJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoMM)
            Me.columnToJigyoNendoDD = New Global.System.Data.DataColumn("ToJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoDD)
            Me.columnTeishutsuEra = New Global.System.Data.DataColumn("TeishutsuEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuEra)
            Me.columnTeishutsuNen = New Global.System.Data.DataColumn("TeishutsuNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuNen)
            Me.columnTeishutsuTsuki = New Global.System.Data.DataColumn("TeishutsuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuTsuki)
            Me.columnYosanKbn = New Global.System.Data.DataColumn("YosanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanKbn)
            Me.columnBumonCode1 = New Global.System.Data.DataColumn("BumonCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode1)
            Me.columnBumonCode2 = New Global.System.Data.DataColumn("BumonCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode2)
            Me.columnBumonCode3 = New Global.System.Data.DataColumn("BumonCode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode3)
            Me.columnBumonCode4 = New Global.System.Data.DataColumn("BumonCode4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode4)
            Me.columnBumonCode5 = New Global.System.Data.DataColumn("BumonCode5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode5)
            Me.columnBumonCode6 = New Global.System.Data.DataColumn("BumonCode6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode6)
            Me.columnBumonName1 = New Global.System.Data.DataColumn("BumonName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName1)
            Me.columnBumonName2 = New Global.System.Data.DataColumn("BumonName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName2)
            Me.columnBumonName3 = New Global.System.Data.DataColumn("BumonName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName3)
            Me.columnBumonName4 = New Global.System.Data.DataColumn("BumonName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName4)
            Me.columnBumonName5 = New Global.System.Data.DataColumn("BumonName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName5)
            Me.columnBumonName6 = New Global.System.Data.DataColumn("BumonName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName6)
            Me.columnJimushoName = New Global.System.Data.DataColumn("JimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoName)
            Me.columnHaifuGakuKbn = New Global.System.Data.DataColumn("HaifuGakuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuGakuKbn)
            Me.columnSetteiKbn = New Global.System.Data.DataColumn("SetteiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetteiKbn)
            Me.columnFurigana = New Global.System.Data.DataColumn("Furigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFurigana)
            Me.columnInyoKamokuNaibuID = New Global.System.Data.DataColumn("InyoKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKamokuNaibuID)
            Me.columnGyoKbn = New Global.System.Data.DataColumn("GyoKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoKbn)
            Me.columnKamokuTotalSeifuKbn = New Global.System.Data.DataColumn("KamokuTotalSeifuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuTotalSeifuKbn)
            Me.columnKamokuCodeChar = New Global.System.Data.DataColumn("KamokuCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCodeChar)
            Me.columnGokeiNaibuID = New Global.System.Data.DataColumn("GokeiNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiNaibuID)
            Me.columnHasseiKin1 = New Global.System.Data.DataColumn("HasseiKin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiKin1)
            Me.columnHasseiKin2 = New Global.System.Data.DataColumn("HasseiKin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiKin2)
            Me.columnHasseiKin3 = New Global.System.Data.DataColumn("HasseiKin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiKin3)
            Me.columnHasseiKin4 = New Global.System.Data.DataColumn("HasseiKin4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiKin4)
            Me.columnHasseiKin5 = New Global.System.Data.DataColumn("HasseiKin5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiKin5)
            Me.columnRuikeiKin1 = New Global.System.Data.DataColumn("RuikeiKin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKin1)
            Me.columnRuikeiKin2 = New Global.System.Data.DataColumn("RuikeiKin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKin2)
            Me.columnRuikeiKin3 = New Global.System.Data.DataColumn("RuikeiKin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKin3)
            Me.columnRuikeiKin4 = New Global.System.Data.DataColumn("RuikeiKin4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKin4)
            Me.columnRuikeiKin5 = New Global.System.Data.DataColumn("RuikeiKin5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKin5)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnHyojiName = New Global.System.Data.DataColumn("HyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiName)
            Me.columnHojoCode = New Global.System.Data.DataColumn("HojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnShiyoKbn = New Global.System.Data.DataColumn("ShiyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiyoKbn)
            Me.columnHojoShiyoKbn = New Global.System.Data.DataColumn("HojoShiyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoShiyoKbn)
            Me.columnKanseiDate = New Global.System.Data.DataColumn("KanseiDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanseiDate)
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnProjectHaifuKijunCode = New Global.System.Data.DataColumn("ProjectHaifuKijunCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectHaifuKijunCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnBumonNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnBumonNaibuID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_CmmZaiKomonsakiBumonInfoRow() As M_CmmZaiKomonsakiBumonInfoRow
            Return CType(Me.NewRow,M_CmmZaiKomonsakiBumonInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmZaiKomonsakiBumonInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmZaiKomonsakiBumonInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_CmmZaiKomonsakiBumonInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent M_CmmZaiKomonsakiBumonInfoRowChanged(Me, New M_CmmZaiKomonsakiBumonInfoRowChangeEvent(CType(e.Row,M_CmmZaiKomonsakiBumonInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_CmmZaiKomonsakiBumonInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent M_CmmZaiKomonsakiBumonInfoRowChanging(Me, New M_CmmZaiKomonsakiBumonInfoRowChangeEvent(CType(e.Row,M_CmmZaiKomonsakiBumonInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_CmmZaiKomonsakiBumonInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_CmmZaiKomonsakiBumonInfoRowDeleted(Me, New M_CmmZaiKomonsakiBumonInfoRowChangeEvent(CType(e.Row,M_CmmZaiKomonsakiBumonInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_CmmZaiKomonsakiBumonInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_CmmZaiKomonsakiBumonInfoRowDeleting(Me, New M_CmmZaiKomonsakiBumonInfoRowChangeEvent(CType(e.Row,M_CmmZaiKomonsakiBumonInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_CmmZaiKomonsakiBumonInfoRow(ByVal row As M_CmmZaiKomonsakiBumonInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CmmZaiKomonsakiBumonInfoData = New CmmZaiKomonsakiBumonInfoData()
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
            attribute2.FixedValue = "M_CmmZaiKomonsakiBumonInfoDataTable"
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
    Partial Public Class M_CmmZaiKomonsakiBumonInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_CmmZaiKomonsakiBumonInfo As M_CmmZaiKomonsakiBumonInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmZaiKomonsakiBumonInfo = CType(Me.Table,M_CmmZaiKomonsakiBumonInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyotsuhiBumon() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyotsuhiBumon() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'KyotsuhiBumon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSortNumber() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SortNumber() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'SortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonLevel() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonLevel() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonLevel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NParentBumonNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ParentBumonNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'ParentBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'JigyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMasterKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.MasterKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.MasterKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MasterKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.MasterKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'MasterKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.MasterKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTimeStampDate() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TimeStampDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TimeStampDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TimeStampDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TimeStampDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'TimeStampDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TimeStampDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NActionKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ActionKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ActionKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ActionKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'ActionKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUserID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.UserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.UserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.UserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'UserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.UserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'KamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCode() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.CodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.CodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Code() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.CodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.CodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NName() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsukisu() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'Tsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenBan() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RenBanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RenBanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RenBan() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RenBanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RenBan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RenBanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoEra() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoEra() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'FromJigyoNendoEra' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoYY() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoYY() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'FromJigyoNendoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoMM() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoMM() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'FromJigyoNendoMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoDD() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoDD() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'FromJigyoNendoDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoEra() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoEra() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'ToJigyoNendoEra' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoYY() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoYY() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'ToJigyoNendoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoMM() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoMM() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'ToJigyoNendoMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoDD() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoDD() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'ToJigyoNendoDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuEra() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuEra() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'TeishutsuEra' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuNen() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuNen() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'TeishutsuNen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuTsuki() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuTsuki() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'TeishutsuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosanKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.YosanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.YosanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosanKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.YosanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'YosanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.YosanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode1() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonCode1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode2() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonCode2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode3() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonCode3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode4() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonCode4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode5() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonCode5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode6() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode6() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonCode6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName1() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName2() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName3() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName4() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonName4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName5() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonName5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName6() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName6() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'BumonName6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'JimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuGakuKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuGakuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HaifuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSetteiKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SetteiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SetteiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SetteiKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SetteiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'SetteiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SetteiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFurigana() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Furigana() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'Furigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.InyoKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.InyoKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKamokuNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.InyoKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'InyoKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.InyoKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.GyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.GyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'GyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTotalSeifuKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuTotalSeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuTotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTotalSeifuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuTotalSeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'KamokuTotalSeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuTotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCodeChar() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'KamokuCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.GokeiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.GokeiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'GokeiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiKin1() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiKin1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HasseiKin1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiKin2() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiKin2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HasseiKin2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiKin3() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiKin3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HasseiKin3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiKin4() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiKin4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HasseiKin4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiKin5() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiKin5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HasseiKin5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKin1() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKin1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKin1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKin2() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKin2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKin2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKin3() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKin3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKin3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKin4() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKin4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKin4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKin5() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKin5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RuikeiKin5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCode() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'KamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiName() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyojiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiyoKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'ShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'HojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanseiDate() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KanseiDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KanseiDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanseiDate() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KanseiDateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'KanseiDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KanseiDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.DenpyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.DenpyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NProjectHaifuKijunCode() As Object
            Get
                Return Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ProjectHaifuKijunCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmZaiKomonsakiBumonInfo' にある列 'ProjectHaifuKijunCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCodeNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyotsuhiBumonNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyotsuhiBumonNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KyotsuhiBumonColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortNumberNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SortNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonLevelNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonLevelNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonLevelColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParentBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParentBumonNaibuIDNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ParentBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JigyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNameNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMasterKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.MasterKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMasterKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.MasterKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimeStampDateNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TimeStampDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimeStampDateNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TimeStampDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.ActionKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActionKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ActionKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.UserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserIDNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.UserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNaibuIDNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNaibuIDNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.CodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodeNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.CodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.NameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.NameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TsukisuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukisuNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenBanNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RenBanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenBanNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RenBanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoEraNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoYYNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoMMNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoDDNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FromJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoEraNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoYYNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoMMNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoDDNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ToJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuEraNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuEraNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuNenNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuNenNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuTsukiNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.TeishutsuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosanKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.YosanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosanKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.YosanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode1Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode2Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode3Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode4Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode4Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode5Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode5Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCode6Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCode6Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonCode6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName1Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName2Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName3Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName4Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName4Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName5Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName5Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonName6Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonName6Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.BumonName6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoNameNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.JimushoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuGakuKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HaifuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSetteiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.SetteiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSetteiKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.SetteiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFuriganaNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.FuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.InyoKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKamokuNaibuIDNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.InyoKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.GyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.GyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuTotalSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuTotalSeifuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuTotalSeifuKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuTotalSeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.GokeiNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiNaibuIDNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.GokeiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHasseiKin1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHasseiKin1Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHasseiKin2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHasseiKin2Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHasseiKin3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHasseiKin3Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHasseiKin4Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHasseiKin4Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHasseiKin5Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHasseiKin5Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HasseiKin5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKin1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKin1Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKin2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKin2Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKin3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKin3Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKin4Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKin4Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKin5Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKin5Null()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RuikeiKin5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyojiNameNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoCodeNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.ShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiyoKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoShiyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoShiyoKbnNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.HojoShiyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKanseiDateNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.KanseiDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKanseiDateNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.KanseiDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.DenpyoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.DenpyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProjectHaifuKijunCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProjectHaifuKijunCodeNull()
            Me(Me.tableM_CmmZaiKomonsakiBumonInfo.ProjectHaifuKijunCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_CmmZaiKomonsakiBumonInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_CmmZaiKomonsakiBumonInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_CmmZaiKomonsakiBumonInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_CmmZaiKomonsakiBumonInfoRow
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
