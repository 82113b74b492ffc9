Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiShohizeiUchiwakeShukeiInfoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiShohizeiUchiwakeShukeiInfoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiShohizeiUchiwakeShukeiInfoData"
    
    Private tableC_ZaiShohizeiUchiwakeShukeiInfo As C_ZaiShohizeiUchiwakeShukeiInfoDataTable
    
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
            If (Not (ds.Tables("C_ZaiShohizeiUchiwakeShukeiInfo")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShohizeiUchiwakeShukeiInfoDataTable(ds.Tables("C_ZaiShohizeiUchiwakeShukeiInfo")))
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
    Public ReadOnly Property C_ZaiShohizeiUchiwakeShukeiInfo As C_ZaiShohizeiUchiwakeShukeiInfoDataTable
        Get
            Return Me.tableC_ZaiShohizeiUchiwakeShukeiInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode As Global.System.Data.SchemaSerializationMode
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
    Public Shadows ReadOnly Property Tables As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations As Global.System.Data.DataRelationCollection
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
        Dim cln As CZaiShohizeiUchiwakeShukeiInfoData = CType(MyBase.Clone,CZaiShohizeiUchiwakeShukeiInfoData)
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
            If (Not (ds.Tables("C_ZaiShohizeiUchiwakeShukeiInfo")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShohizeiUchiwakeShukeiInfoDataTable(ds.Tables("C_ZaiShohizeiUchiwakeShukeiInfo")))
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
        Me.tableC_ZaiShohizeiUchiwakeShukeiInfo = CType(MyBase.Tables("C_ZaiShohizeiUchiwakeShukeiInfo"),C_ZaiShohizeiUchiwakeShukeiInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiShohizeiUchiwakeShukeiInfo) Is Nothing) Then
                Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.InitVars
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
        Me.tableC_ZaiShohizeiUchiwakeShukeiInfo = New C_ZaiShohizeiUchiwakeShukeiInfoDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiShohizeiUchiwakeShukeiInfo() As Boolean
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
        Dim ds As CZaiShohizeiUchiwakeShukeiInfoData = New CZaiShohizeiUchiwakeShukeiInfoData()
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
    Public Delegate Sub C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiShohizeiUchiwakeShukeiInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShohizeiUchiwakeShukeiInfoRow)
        
        Private columnKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnZeiritsu As Global.System.Data.DataColumn
        
        Private columnNationalTexRate As Global.System.Data.DataColumn
        
        Private columnIsReducedTax As Global.System.Data.DataColumn
        
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnKamokuCodeChar As Global.System.Data.DataColumn
        
        Private columnHyojiName As Global.System.Data.DataColumn
        
        Private columnHojoCode As Global.System.Data.DataColumn
        
        Private columnHojoHyojiName As Global.System.Data.DataColumn
        
        Private columnKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnBSPLKbn As Global.System.Data.DataColumn
        
        Private columnKamokuKbn As Global.System.Data.DataColumn
        
        Private columnYosoShurui As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKingaku As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiShohizei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKingaku As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKingakuKari As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKingakuKashi As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiFurikaeShohizei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiFurikaeShohizeiKari As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiFurikaeShohizeiKashi As Global.System.Data.DataColumn
        
        Private columnYushutsu As Global.System.Data.DataColumn
        
        Private columnHiKazeiYushutsu As Global.System.Data.DataColumn
        
        Private columnHiKazeiUriage As Global.System.Data.DataColumn
        
        Private columnHiKazeiShiire As Global.System.Data.DataColumn
        
        Private columnYukashokenJyoto As Global.System.Data.DataColumn
        
        Private columnZeigaiTorihiki As Global.System.Data.DataColumn
        
        Private columnTokuteiKazeiShiire As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiShohizeiUchiwakeShukeiInfo"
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
        Public ReadOnly Property KazeiKbnColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuNaibuIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoNaibuIDColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuKbnColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NationalTexRateColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalTexRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsReducedTaxColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnIsReducedTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuCodeColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuCodeCharColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCodeChar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyojiNameColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoCodeColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoHyojiNameColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKashiKbnColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSPLKbnColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnBSPLKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuKbnColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosoShuruiColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnYosoShurui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKingakuColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiShohizeiColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKingakuColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKingakuKariColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKingakuKari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKingakuKashiColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKingakuKashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiFurikaeShohizeiColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiFurikaeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiFurikaeShohizeiKariColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiFurikaeShohizeiKari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiFurikaeShohizeiKashiColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiFurikaeShohizeiKashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YushutsuColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnYushutsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HiKazeiYushutsuColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnHiKazeiYushutsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HiKazeiUriageColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnHiKazeiUriage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HiKazeiShiireColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnHiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YukashokenJyotoColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnYukashokenJyoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeigaiTorihikiColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnZeigaiTorihiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKazeiShiireColumn As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKazeiShiire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiShohizeiUchiwakeShukeiInfoRow
            Get
                Return CType(Me.Rows(index),C_ZaiShohizeiUchiwakeShukeiInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShohizeiUchiwakeShukeiInfoRowChanging As C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShohizeiUchiwakeShukeiInfoRowChanged As C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShohizeiUchiwakeShukeiInfoRowDeleting As C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShohizeiUchiwakeShukeiInfoRowDeleted As C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiShohizeiUchiwakeShukeiInfoRow(ByVal row As C_ZaiShohizeiUchiwakeShukeiInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiShohizeiUchiwakeShukeiInfoRow( _
                    ByVal KazeiKbn As Integer,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer,  _
                    ByVal ZeiritsuKbn As String,  _
                    ByVal Zeiritsu As Decimal,  _
                    ByVal NationalTexRate As Decimal,  _
                    ByVal IsReducedTax As Boolean,  _
                    ByVal KamokuCode As Integer,  _
                    ByVal KamokuCodeChar As String,  _
                    ByVal HyojiName As String,  _
                    ByVal HojoCode As String,  _
                    ByVal HojoHyojiName As String,  _
                    ByVal KariKashiKbn As String,  _
                    ByVal BSPLKbn As String,  _
                    ByVal KamokuKbn As String,  _
                    ByVal YosoShurui As Integer,  _
                    ByVal ZeinukiTorihikiKingaku As Decimal,  _
                    ByVal ZeinukiTorihikiShohizei As Decimal,  _
                    ByVal ZeikomiTorihikiKingaku As Decimal,  _
                    ByVal ZeikomiTorihikiKingakuKari As Decimal,  _
                    ByVal ZeikomiTorihikiKingakuKashi As Decimal,  _
                    ByVal ZeikomiTorihikiFurikaeShohizei As Decimal,  _
                    ByVal ZeikomiTorihikiFurikaeShohizeiKari As Decimal,  _
                    ByVal ZeikomiTorihikiFurikaeShohizeiKashi As Decimal,  _
                    ByVal Yushutsu As Decimal,  _
                    ByVal HiKazeiYushutsu As Decimal,  _
                    ByVal HiKazeiUriage As Decimal,  _
                    ByVal HiKazeiShiire As Decimal,  _
                    ByVal YukashokenJyoto As Decimal,  _
                    ByVal ZeigaiTorihiki As Decimal,  _
                    ByVal TokuteiKazeiShiire As Decimal) As C_ZaiShohizeiUchiwakeShukeiInfoRow
            Dim rowC_ZaiShohizeiUchiwakeShukeiInfoRow As C_ZaiShohizeiUchiwakeShukeiInfoRow = CType(Me.NewRow,C_ZaiShohizeiUchiwakeShukeiInfoRow)
            Dim columnValuesArray() As Object = New Object() {KazeiKbn, KamokuNaibuID, HojoNaibuID, ZeiritsuKbn, Zeiritsu, NationalTexRate, IsReducedTax, KamokuCode, KamokuCodeChar, HyojiName, HojoCode, HojoHyojiName, KariKashiKbn, BSPLKbn, KamokuKbn, YosoShurui, ZeinukiTorihikiKingaku, ZeinukiTorihikiShohizei, ZeikomiTorihikiKingaku, ZeikomiTorihikiKingakuKari, ZeikomiTorihikiKingakuKashi, ZeikomiTorihikiFurikaeShohizei, ZeikomiTorihikiFurikaeShohizeiKari, ZeikomiTorihikiFurikaeShohizeiKashi, Yushutsu, HiKazeiYushutsu, HiKazeiUriage, HiKazeiShiire, YukashokenJyoto, ZeigaiTorihiki, TokuteiKazeiShiire}
            rowC_ZaiShohizeiUchiwakeShukeiInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShohizeiUchiwakeShukeiInfoRow)
            Return rowC_ZaiShohizeiUchiwakeShukeiInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShohizeiUchiwakeShukeiInfoDataTable = CType(MyBase.Clone,C_ZaiShohizeiUchiwakeShukeiInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShohizeiUchiwakeShukeiInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKazeiKbn = MyBase.Columns("KazeiKbn")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            Me.columnZeiritsu = MyBase.Columns("Zeiritsu")
            Me.columnNationalTexRate = MyBase.Columns("NationalTexRate")
            Me.columnIsReducedTax = MyBase.Columns("IsReducedTax")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuCodeChar = MyBase.Columns("KamokuCodeChar")
            Me.columnHyojiName = MyBase.Columns("HyojiName")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnHojoHyojiName = MyBase.Columns("HojoHyojiName")
            Me.columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
            Me.columnBSPLKbn = MyBase.Columns("BSPLKbn")
            Me.columnKamokuKbn = MyBase.Columns("KamokuKbn")
            Me.columnYosoShurui = MyBase.Columns("YosoShurui")
            Me.columnZeinukiTorihikiKingaku = MyBase.Columns("ZeinukiTorihikiKingaku")
            Me.columnZeinukiTorihikiShohizei = MyBase.Columns("ZeinukiTorihikiShohizei")
            Me.columnZeikomiTorihikiKingaku = MyBase.Columns("ZeikomiTorihikiKingaku")
            Me.columnZeikomiTorihikiKingakuKari = MyBase.Columns("ZeikomiTorihikiKingakuKari")
            Me.columnZeikomiTorihikiKingakuKashi = MyBase.Columns("ZeikomiTorihikiKingakuKashi")
            Me.columnZeikomiTorihikiFurikaeShohizei = MyBase.Columns("ZeikomiTorihikiFurikaeShohizei")
            Me.columnZeikomiTorihikiFurikaeShohizeiKari = MyBase.Columns("ZeikomiTorihikiFurikaeShohizeiKari")
            Me.columnZeikomiTorihikiFurikaeShohizeiKashi = MyBase.Columns("ZeikomiTorihikiFurikaeShohizeiKashi")
            Me.columnYushutsu = MyBase.Columns("Yushutsu")
            Me.columnHiKazeiYushutsu = MyBase.Columns("HiKazeiYushutsu")
            Me.columnHiKazeiUriage = MyBase.Columns("HiKazeiUriage")
            Me.columnHiKazeiShiire = MyBase.Columns("HiKazeiShiire")
            Me.columnYukashokenJyoto = MyBase.Columns("YukashokenJyoto")
            Me.columnZeigaiTorihiki = MyBase.Columns("ZeigaiTorihiki")
            Me.columnTokuteiKazeiShiire = MyBase.Columns("TokuteiKazeiShiire")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKazeiKbn = New Global.System.Data.DataColumn("KazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbn)
            Me.columnKamokuNaibuID = New Global.System.Data.DataColumn("KamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnZeiritsuKbn = New Global.System.Data.DataColumn("ZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsuKbn)
            Me.columnZeiritsu = New Global.System.Data.DataColumn("Zeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritsu)
            Me.columnNationalTexRate = New Global.System.Data.DataColumn("NationalTexRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalTexRate)
            Me.columnIsReducedTax = New Global.System.Data.DataColumn("IsReducedTax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsReducedTax)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuCodeChar = New Global.System.Data.DataColumn("KamokuCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCodeChar)
            Me.columnHyojiName = New Global.System.Data.DataColumn("HyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiName)
            Me.columnHojoCode = New Global.System.Data.DataColumn("HojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnHojoHyojiName = New Global.System.Data.DataColumn("HojoHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoHyojiName)
            Me.columnKariKashiKbn = New Global.System.Data.DataColumn("KariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKashiKbn)
            Me.columnBSPLKbn = New Global.System.Data.DataColumn("BSPLKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSPLKbn)
            Me.columnKamokuKbn = New Global.System.Data.DataColumn("KamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKbn)
            Me.columnYosoShurui = New Global.System.Data.DataColumn("YosoShurui", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosoShurui)
            Me.columnZeinukiTorihikiKingaku = New Global.System.Data.DataColumn("ZeinukiTorihikiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiKingaku)
            Me.columnZeinukiTorihikiShohizei = New Global.System.Data.DataColumn("ZeinukiTorihikiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiShohizei)
            Me.columnZeikomiTorihikiKingaku = New Global.System.Data.DataColumn("ZeikomiTorihikiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKingaku)
            Me.columnZeikomiTorihikiKingakuKari = New Global.System.Data.DataColumn("ZeikomiTorihikiKingakuKari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKingakuKari)
            Me.columnZeikomiTorihikiKingakuKashi = New Global.System.Data.DataColumn("ZeikomiTorihikiKingakuKashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKingakuKashi)
            Me.columnZeikomiTorihikiFurikaeShohizei = New Global.System.Data.DataColumn("ZeikomiTorihikiFurikaeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiFurikaeShohizei)
            Me.columnZeikomiTorihikiFurikaeShohizeiKari = New Global.System.Data.DataColumn("ZeikomiTorihikiFurikaeShohizeiKari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiFurikaeShohizeiKari)
            Me.columnZeikomiTorihikiFurikaeShohizeiKashi = New Global.System.Data.DataColumn("ZeikomiTorihikiFurikaeShohizeiKashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiFurikaeShohizeiKashi)
            Me.columnYushutsu = New Global.System.Data.DataColumn("Yushutsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYushutsu)
            Me.columnHiKazeiYushutsu = New Global.System.Data.DataColumn("HiKazeiYushutsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiKazeiYushutsu)
            Me.columnHiKazeiUriage = New Global.System.Data.DataColumn("HiKazeiUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiKazeiUriage)
            Me.columnHiKazeiShiire = New Global.System.Data.DataColumn("HiKazeiShiire", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiKazeiShiire)
            Me.columnYukashokenJyoto = New Global.System.Data.DataColumn("YukashokenJyoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYukashokenJyoto)
            Me.columnZeigaiTorihiki = New Global.System.Data.DataColumn("ZeigaiTorihiki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeigaiTorihiki)
            Me.columnTokuteiKazeiShiire = New Global.System.Data.DataColumn("TokuteiKazeiShiire", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKazeiShiire)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiShohizeiUchiwakeShukeiInfoRow() As C_ZaiShohizeiUchiwakeShukeiInfoRow
            Return CType(Me.NewRow,C_ZaiShohizeiUchiwakeShukeiInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiShohizeiUchiwakeShukeiInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiShohizeiUchiwakeShukeiInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiShohizeiUchiwakeShukeiInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShohizeiUchiwakeShukeiInfoRowChanged(Me, New C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEvent(CType(e.Row,C_ZaiShohizeiUchiwakeShukeiInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShohizeiUchiwakeShukeiInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShohizeiUchiwakeShukeiInfoRowChanging(Me, New C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEvent(CType(e.Row,C_ZaiShohizeiUchiwakeShukeiInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShohizeiUchiwakeShukeiInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShohizeiUchiwakeShukeiInfoRowDeleted(Me, New C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEvent(CType(e.Row,C_ZaiShohizeiUchiwakeShukeiInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShohizeiUchiwakeShukeiInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShohizeiUchiwakeShukeiInfoRowDeleting(Me, New C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEvent(CType(e.Row,C_ZaiShohizeiUchiwakeShukeiInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiShohizeiUchiwakeShukeiInfoRow(ByVal row As C_ZaiShohizeiUchiwakeShukeiInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiShohizeiUchiwakeShukeiInfoData = New CZaiShohizeiUchiwakeShukeiInfoData()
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
            attribute2.FixedValue = "C_ZaiShohizeiUchiwakeShukeiInfoDataTable"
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
    Public Class C_ZaiShohizeiUchiwakeShukeiInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiShohizeiUchiwakeShukeiInfo As C_ZaiShohizeiUchiwakeShukeiInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShohizeiUchiwakeShukeiInfo = CType(Me.Table,C_ZaiShohizeiUchiwakeShukeiInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbn As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbn As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'KazeiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNaibuID As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNaibuID As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'KamokuNaibuID' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoNaibuID As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'HojoNaibuID' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsuKbn As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiritsuKbn As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'ZeiritsuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiritsu As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeiritsu As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'Zeiritsu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNationalTexRate As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.NationalTexRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.NationalTexRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NationalTexRate As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.NationalTexRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'NationalTexRate' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.NationalTexRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsReducedTax As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.IsReducedTaxColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.IsReducedTaxColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsReducedTax As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.IsReducedTaxColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'IsReducedTax' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.IsReducedTaxColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCode As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'KamokuCode' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCodeChar As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCodeChar As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'KamokuCodeChar' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyojiName As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyojiName As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'HyojiName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoCode As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoCode As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'HojoCode' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoHyojiName As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoHyojiName As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'HojoHyojiName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKashiKbn As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKashiKbn As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'KariKashiKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBSPLKbn As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.BSPLKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BSPLKbn As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.BSPLKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'BSPLKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKbn As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuKbn As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'KamokuKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoShurui As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YosoShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YosoShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosoShurui As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YosoShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'YosoShurui' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YosoShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKingaku As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKingaku As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'ZeinukiTorihikiKingaku' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiShohizei As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiShohizei As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'ZeinukiTorihikiShohizei' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKingaku As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKingaku As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'ZeikomiTorihikiKingaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKingakuKari As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKingakuKari As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'ZeikomiTorihikiKingakuKari'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKingakuKashi As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKingakuKashi As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'ZeikomiTorihikiKingakuKash"& _ 
                            "i' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiFurikaeShohizei As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiFurikaeShohizei As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'ZeikomiTorihikiFurikaeSho"& _ 
                            "hizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiFurikaeShohizeiKari As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiFurikaeShohizeiKari As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'ZeikomiTorihikiFurikaeShohi"& _ 
                            "zeiKari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiFurikaeShohizeiKashi As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiFurikaeShohizeiKashi As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'ZeikomiTorihikiFurikaeShohi"& _ 
                            "zeiKashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYushutsu As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YushutsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yushutsu As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YushutsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'Yushutsu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiKazeiYushutsu As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiYushutsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiYushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HiKazeiYushutsu As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiYushutsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'HiKazeiYushutsu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiYushutsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiKazeiUriage As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HiKazeiUriage As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'HiKazeiUriage' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiKazeiShiire As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiShiireColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HiKazeiShiire As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiShiireColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'HiKazeiShiire' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYukashokenJyoto As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YukashokenJyotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YukashokenJyotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YukashokenJyoto As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YukashokenJyotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'YukashokenJyoto' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YukashokenJyotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeigaiTorihiki As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeigaiTorihikiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeigaiTorihikiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeigaiTorihiki As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeigaiTorihikiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'ZeigaiTorihiki' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeigaiTorihikiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKazeiShiire As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.TokuteiKazeiShiireColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.TokuteiKazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKazeiShiire As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.TokuteiKazeiShiireColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiUchiwakeShukeiInfo' にある列 'TokuteiKazeiShiire' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.TokuteiKazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKbnNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNaibuIDNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNaibuIDNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuKbnNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeiritsuNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNationalTexRateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.NationalTexRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNationalTexRateNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.NationalTexRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsReducedTaxNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.IsReducedTaxColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsReducedTaxNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.IsReducedTaxColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyojiNameNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoHyojiNameNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HojoHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKashiKbnNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBSPLKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.BSPLKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBSPLKbnNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.BSPLKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKbnNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.KamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosoShuruiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YosoShuruiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosoShuruiNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YosoShuruiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiKingakuNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiShohizeiNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeinukiTorihikiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKingakuNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKingakuKariNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKariColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKingakuKariNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKariColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKingakuKashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKingakuKashiNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiKingakuKashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiFurikaeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiFurikaeShohizeiNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiFurikaeShohizeiKariNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKariColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiFurikaeShohizeiKariNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKariColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiFurikaeShohizeiKashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiFurikaeShohizeiKashiNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeikomiTorihikiFurikaeShohizeiKashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYushutsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YushutsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYushutsuNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YushutsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiKazeiYushutsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiYushutsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiKazeiYushutsuNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiYushutsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiKazeiUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiKazeiUriageNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiKazeiShiireNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiShiireColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiKazeiShiireNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.HiKazeiShiireColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYukashokenJyotoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YukashokenJyotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYukashokenJyotoNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.YukashokenJyotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeigaiTorihikiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeigaiTorihikiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeigaiTorihikiNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.ZeigaiTorihikiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKazeiShiireNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.TokuteiKazeiShiireColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKazeiShiireNull()
            Me(Me.tableC_ZaiShohizeiUchiwakeShukeiInfo.TokuteiKazeiShiireColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiShohizeiUchiwakeShukeiInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiShohizeiUchiwakeShukeiInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiShohizeiUchiwakeShukeiInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row As C_ZaiShohizeiUchiwakeShukeiInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
