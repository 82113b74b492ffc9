'------------------------------------------------------------------------------
' Typed DataSet CZaiProjectGokeiHaifuHasseiWorkData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiProjectGokeiHaifuHasseiWorkData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiProjectGokeiHaifuHasseiWorkData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiProjectGokeiHaifuHasseiWorkData"
    
    Private tableC_ZaiProjectGokeiHaifuHasseiWork As C_ZaiProjectGokeiHaifuHasseiWorkDataTable
    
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
            If (Not (ds.Tables("C_ZaiProjectGokeiHaifuHasseiWork")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiProjectGokeiHaifuHasseiWorkDataTable(ds.Tables("C_ZaiProjectGokeiHaifuHasseiWork")))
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
    Public ReadOnly Property C_ZaiProjectGokeiHaifuHasseiWork() As C_ZaiProjectGokeiHaifuHasseiWorkDataTable
        Get
            Return Me.tableC_ZaiProjectGokeiHaifuHasseiWork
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
        Dim cln As CZaiProjectGokeiHaifuHasseiWorkData = CType(MyBase.Clone,CZaiProjectGokeiHaifuHasseiWorkData)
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
            If (Not (ds.Tables("C_ZaiProjectGokeiHaifuHasseiWork")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiProjectGokeiHaifuHasseiWorkDataTable(ds.Tables("C_ZaiProjectGokeiHaifuHasseiWork")))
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
        Me.tableC_ZaiProjectGokeiHaifuHasseiWork = CType(MyBase.Tables("C_ZaiProjectGokeiHaifuHasseiWork"),C_ZaiProjectGokeiHaifuHasseiWorkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiProjectGokeiHaifuHasseiWork) Is Nothing) Then
                Me.tableC_ZaiProjectGokeiHaifuHasseiWork.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiProjectGokeiHaifuHasseiWorkData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiProjectGokeiHaifuHasseiWork = New C_ZaiProjectGokeiHaifuHasseiWorkDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiProjectGokeiHaifuHasseiWork)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiProjectGokeiHaifuHasseiWork() As Boolean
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
        Dim ds As CZaiProjectGokeiHaifuHasseiWorkData = New CZaiProjectGokeiHaifuHasseiWorkData()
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
    Public Delegate Sub C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiProjectGokeiHaifuHasseiWorkDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiProjectGokeiHaifuHasseiWorkRow)
        
        Private columnKansetsuhiNaibuID As Global.System.Data.DataColumn
        
        Private columnKansetsuhiCode As Global.System.Data.DataColumn
        
        Private columnKansetsuhiName As Global.System.Data.DataColumn
        
        Private columnBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnBumonCode As Global.System.Data.DataColumn
        
        Private columnBumonName As Global.System.Data.DataColumn
        
        Private columnKamokuKbn As Global.System.Data.DataColumn
        
        Private columnGokeiNaibuID As Global.System.Data.DataColumn
        
        Private columnGokeiCode As Global.System.Data.DataColumn
        
        Private columnGokeiCodeChar As Global.System.Data.DataColumn
        
        Private columnGokeiHyojiName As Global.System.Data.DataColumn
        
        Private columnYosoKbn As Global.System.Data.DataColumn
        
        Private columnKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnHyoKbn As Global.System.Data.DataColumn
        
        Private columnLevelKbn As Global.System.Data.DataColumn
        
        Private columnSeifuKbn As Global.System.Data.DataColumn
        
        Private columnShukeisakiNaibuID As Global.System.Data.DataColumn
        
        Private columnKiKbn As Global.System.Data.DataColumn
        
        Private columnHaifuKishuZandaka As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku1 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku2 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku3 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku4 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku5 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku6 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku7 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku8 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku9 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku10 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku11 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku12 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku13 As Global.System.Data.DataColumn
        
        Private columnGyoRenban As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiProjectGokeiHaifuHasseiWork"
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
        Public ReadOnly Property KansetsuhiNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKansetsuhiNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KansetsuhiCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKansetsuhiCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KansetsuhiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKansetsuhiName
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
        Public ReadOnly Property BumonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuKbn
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
        Public ReadOnly Property GokeiCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiCodeCharColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiCodeChar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiHyojiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiHyojiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LevelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevelKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeifuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeifuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukeisakiNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeisakiNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuKishuZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuKishuZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuHasseiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaifuRuikeiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku13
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiProjectGokeiHaifuHasseiWorkRow
            Get
                Return CType(Me.Rows(index),C_ZaiProjectGokeiHaifuHasseiWorkRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiProjectGokeiHaifuHasseiWorkRowChanging As C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiProjectGokeiHaifuHasseiWorkRowChanged As C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiProjectGokeiHaifuHasseiWorkRowDeleting As C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiProjectGokeiHaifuHasseiWorkRowDeleted As C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiProjectGokeiHaifuHasseiWorkRow(ByVal row As C_ZaiProjectGokeiHaifuHasseiWorkRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiProjectGokeiHaifuHasseiWorkRow(ByVal KansetsuhiNaibuID As Integer, ByVal KansetsuhiCode As String, ByVal KansetsuhiName As String, ByVal BumonNaibuID As Integer, ByVal BumonCode As String, ByVal BumonName As String, ByVal KamokuKbn As String, ByVal GokeiNaibuID As Integer, ByVal GokeiCode As Integer, ByVal GokeiCodeChar As String, ByVal GokeiHyojiName As String, ByVal YosoKbn As String, ByVal KariKashiKbn As String, ByVal HyoKbn As String, ByVal LevelKbn As Integer, ByVal SeifuKbn As String, ByVal ShukeisakiNaibuID As Integer, ByVal KiKbn As String, ByVal HaifuKishuZandaka As Decimal, ByVal HaifuHasseiGaku1 As Decimal, ByVal HaifuRuikeiGaku1 As Decimal, ByVal HaifuHasseiGaku2 As Decimal, ByVal HaifuRuikeiGaku2 As Decimal, ByVal HaifuHasseiGaku3 As Decimal, ByVal HaifuRuikeiGaku3 As Decimal, ByVal HaifuHasseiGaku4 As Decimal, ByVal HaifuRuikeiGaku4 As Decimal, ByVal HaifuHasseiGaku5 As Decimal, ByVal HaifuRuikeiGaku5 As Decimal, ByVal HaifuHasseiGaku6 As Decimal, ByVal HaifuRuikeiGaku6 As Decimal, ByVal HaifuHasseiGaku7 As Decimal, ByVal HaifuRuikeiGaku7 As Decimal, ByVal HaifuHasseiGaku8 As Decimal, ByVal HaifuRuikeiGaku8 As Decimal, ByVal HaifuHasseiGaku9 As Decimal, ByVal HaifuRuikeiGaku9 As Decimal, ByVal HaifuHasseiGaku10 As Decimal, ByVal HaifuRuikeiGaku10 As Decimal, ByVal HaifuHasseiGaku11 As Decimal, ByVal HaifuRuikeiGaku11 As Decimal, ByVal HaifuHasseiGaku12 As Decimal, ByVal HaifuRuikeiGaku12 As Decimal, ByVal HaifuHasseiGaku13 As Decimal, ByVal HaifuRuikeiGaku13 As Decimal, ByVal GyoRenban As Integer) As C_ZaiProjectGokeiHaifuHasseiWorkRow
            Dim rowC_ZaiProjectGokeiHaifuHasseiWorkRow As C_ZaiProjectGokeiHaifuHasseiWorkRow = CType(Me.NewRow,C_ZaiProjectGokeiHaifuHasseiWorkRow)
            Dim columnValuesArray() As Object = New Object() {KansetsuhiNaibuID, KansetsuhiCode, KansetsuhiName, BumonNaibuID, BumonCode, BumonName, KamokuKbn, GokeiNaibuID, GokeiCode, GokeiCodeChar, GokeiHyojiName, YosoKbn, KariKashiKbn, HyoKbn, LevelKbn, SeifuKbn, ShukeisakiNaibuID, KiKbn, HaifuKishuZandaka, HaifuHasseiGaku1, HaifuRuikeiGaku1, HaifuHasseiGaku2, HaifuRuikeiGaku2, HaifuHasseiGaku3, HaifuRuikeiGaku3, HaifuHasseiGaku4, HaifuRuikeiGaku4, HaifuHasseiGaku5, HaifuRuikeiGaku5, HaifuHasseiGaku6, HaifuRuikeiGaku6, HaifuHasseiGaku7, HaifuRuikeiGaku7, HaifuHasseiGaku8, HaifuRuikeiGaku8, HaifuHasseiGaku9, HaifuRuikeiGaku9, HaifuHasseiGaku10, HaifuRuikeiGaku10, HaifuHasseiGaku11, HaifuRuikeiGaku11, HaifuHasseiGaku12, HaifuRuikeiGaku12, HaifuHasseiGaku13, HaifuRuikeiGaku13, GyoRenban}
            rowC_ZaiProjectGokeiHaifuHasseiWorkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiProjectGokeiHaifuHasseiWorkRow)
            Return rowC_ZaiProjectGokeiHaifuHasseiWorkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiProjectGokeiHaifuHasseiWorkDataTable = CType(MyBase.Clone,C_ZaiProjectGokeiHaifuHasseiWorkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiProjectGokeiHaifuHasseiWorkDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKansetsuhiNaibuID = MyBase.Columns("KansetsuhiNaibuID")
            Me.columnKansetsuhiCode = MyBase.Columns("KansetsuhiCode")
            Me.columnKansetsuhiName = MyBase.Columns("KansetsuhiName")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnBumonName = MyBase.Columns("BumonName")
            Me.columnKamokuKbn = MyBase.Columns("KamokuKbn")
            Me.columnGokeiNaibuID = MyBase.Columns("GokeiNaibuID")
            Me.columnGokeiCode = MyBase.Columns("GokeiCode")
            Me.columnGokeiCodeChar = MyBase.Columns("GokeiCodeChar")
            Me.columnGokeiHyojiName = MyBase.Columns("GokeiHyojiName")
            Me.columnYosoKbn = MyBase.Columns("YosoKbn")
            Me.columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
            Me.columnHyoKbn = MyBase.Columns("HyoKbn")
            Me.columnLevelKbn = MyBase.Columns("LevelKbn")
            Me.columnSeifuKbn = MyBase.Columns("SeifuKbn")
            Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
            Me.columnKiKbn = MyBase.Columns("KiKbn")
            Me.columnHaifuKishuZandaka = MyBase.Columns("HaifuKishuZandaka")
            Me.columnHaifuHasseiGaku1 = MyBase.Columns("HaifuHasseiGaku1")
            Me.columnHaifuRuikeiGaku1 = MyBase.Columns("HaifuRuikeiGaku1")
            Me.columnHaifuHasseiGaku2 = MyBase.Columns("HaifuHasseiGaku2")
            Me.columnHaifuRuikeiGaku2 = MyBase.Columns("HaifuRuikeiGaku2")
            Me.columnHaifuHasseiGaku3 = MyBase.Columns("HaifuHasseiGaku3")
            Me.columnHaifuRuikeiGaku3 = MyBase.Columns("HaifuRuikeiGaku3")
            Me.columnHaifuHasseiGaku4 = MyBase.Columns("HaifuHasseiGaku4")
            Me.columnHaifuRuikeiGaku4 = MyBase.Columns("HaifuRuikeiGaku4")
            Me.columnHaifuHasseiGaku5 = MyBase.Columns("HaifuHasseiGaku5")
            Me.columnHaifuRuikeiGaku5 = MyBase.Columns("HaifuRuikeiGaku5")
            Me.columnHaifuHasseiGaku6 = MyBase.Columns("HaifuHasseiGaku6")
            Me.columnHaifuRuikeiGaku6 = MyBase.Columns("HaifuRuikeiGaku6")
            Me.columnHaifuHasseiGaku7 = MyBase.Columns("HaifuHasseiGaku7")
            Me.columnHaifuRuikeiGaku7 = MyBase.Columns("HaifuRuikeiGaku7")
            Me.columnHaifuHasseiGaku8 = MyBase.Columns("HaifuHasseiGaku8")
            Me.columnHaifuRuikeiGaku8 = MyBase.Columns("HaifuRuikeiGaku8")
            Me.columnHaifuHasseiGaku9 = MyBase.Columns("HaifuHasseiGaku9")
            Me.columnHaifuRuikeiGaku9 = MyBase.Columns("HaifuRuikeiGaku9")
            Me.columnHaifuHasseiGaku10 = MyBase.Columns("HaifuHasseiGaku10")
            Me.columnHaifuRuikeiGaku10 = MyBase.Columns("HaifuRuikeiGaku10")
            Me.columnHaifuHasseiGaku11 = MyBase.Columns("HaifuHasseiGaku11")
            Me.columnHaifuRuikeiGaku11 = MyBase.Columns("HaifuRuikeiGaku11")
            Me.columnHaifuHasseiGaku12 = MyBase.Columns("HaifuHasseiGaku12")
            Me.columnHaifuRuikeiGaku12 = MyBase.Columns("HaifuRuikeiGaku12")
            Me.columnHaifuHasseiGaku13 = MyBase.Columns("HaifuHasseiGaku13")
            Me.columnHaifuRuikeiGaku13 = MyBase.Columns("HaifuRuikeiGaku13")
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKansetsuhiNaibuID = New Global.System.Data.DataColumn("KansetsuhiNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKansetsuhiNaibuID)
            Me.columnKansetsuhiCode = New Global.System.Data.DataColumn("KansetsuhiCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKansetsuhiCode)
            Me.columnKansetsuhiName = New Global.System.Data.DataColumn("KansetsuhiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKansetsuhiName)
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnBumonCode = New Global.System.Data.DataColumn("BumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnBumonName = New Global.System.Data.DataColumn("BumonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName)
            Me.columnKamokuKbn = New Global.System.Data.DataColumn("KamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKbn)
            Me.columnGokeiNaibuID = New Global.System.Data.DataColumn("GokeiNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiNaibuID)
            Me.columnGokeiCode = New Global.System.Data.DataColumn("GokeiCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiCode)
            Me.columnGokeiCodeChar = New Global.System.Data.DataColumn("GokeiCodeChar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiCodeChar)
            Me.columnGokeiHyojiName = New Global.System.Data.DataColumn("GokeiHyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiHyojiName)
            Me.columnYosoKbn = New Global.System.Data.DataColumn("YosoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosoKbn)
            Me.columnKariKashiKbn = New Global.System.Data.DataColumn("KariKashiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKashiKbn)
            Me.columnHyoKbn = New Global.System.Data.DataColumn("HyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoKbn)
            Me.columnLevelKbn = New Global.System.Data.DataColumn("LevelKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevelKbn)
            Me.columnSeifuKbn = New Global.System.Data.DataColumn("SeifuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeifuKbn)
            Me.columnShukeisakiNaibuID = New Global.System.Data.DataColumn("ShukeisakiNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeisakiNaibuID)
            Me.columnKiKbn = New Global.System.Data.DataColumn("KiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiKbn)
            Me.columnHaifuKishuZandaka = New Global.System.Data.DataColumn("HaifuKishuZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuKishuZandaka)
            Me.columnHaifuHasseiGaku1 = New Global.System.Data.DataColumn("HaifuHasseiGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku1)
            Me.columnHaifuRuikeiGaku1 = New Global.System.Data.DataColumn("HaifuRuikeiGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku1)
            Me.columnHaifuHasseiGaku2 = New Global.System.Data.DataColumn("HaifuHasseiGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku2)
            Me.columnHaifuRuikeiGaku2 = New Global.System.Data.DataColumn("HaifuRuikeiGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku2)
            Me.columnHaifuHasseiGaku3 = New Global.System.Data.DataColumn("HaifuHasseiGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku3)
            Me.columnHaifuRuikeiGaku3 = New Global.System.Data.DataColumn("HaifuRuikeiGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku3)
            Me.columnHaifuHasseiGaku4 = New Global.System.Data.DataColumn("HaifuHasseiGaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku4)
            Me.columnHaifuRuikeiGaku4 = New Global.System.Data.DataColumn("HaifuRuikeiGaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku4)
            Me.columnHaifuHasseiGaku5 = New Global.System.Data.DataColumn("HaifuHasseiGaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku5)
            Me.columnHaifuRuikeiGaku5 = New Global.System.Data.DataColumn("HaifuRuikeiGaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku5)
            Me.columnHaifuHasseiGaku6 = New Global.System.Data.DataColumn("HaifuHasseiGaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku6)
            Me.columnHaifuRuikeiGaku6 = New Global.System.Data.DataColumn("HaifuRuikeiGaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku6)
            Me.columnHaifuHasseiGaku7 = New Global.System.Data.DataColumn("HaifuHasseiGaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku7)
            Me.columnHaifuRuikeiGaku7 = New Global.System.Data.DataColumn("HaifuRuikeiGaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku7)
            Me.columnHaifuHasseiGaku8 = New Global.System.Data.DataColumn("HaifuHasseiGaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku8)
            Me.columnHaifuRuikeiGaku8 = New Global.System.Data.DataColumn("HaifuRuikeiGaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku8)
            Me.columnHaifuHasseiGaku9 = New Global.System.Data.DataColumn("HaifuHasseiGaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku9)
            Me.columnHaifuRuikeiGaku9 = New Global.System.Data.DataColumn("HaifuRuikeiGaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku9)
            Me.columnHaifuHasseiGaku10 = New Global.System.Data.DataColumn("HaifuHasseiGaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku10)
            Me.columnHaifuRuikeiGaku10 = New Global.System.Data.DataColumn("HaifuRuikeiGaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku10)
            Me.columnHaifuHasseiGaku11 = New Global.System.Data.DataColumn("HaifuHasseiGaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku11)
            Me.columnHaifuRuikeiGaku11 = New Global.System.Data.DataColumn("HaifuRuikeiGaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku11)
            Me.columnHaifuHasseiGaku12 = New Global.System.Data.DataColumn("HaifuHasseiGaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku12)
            Me.columnHaifuRuikeiGaku12 = New Global.System.Data.DataColumn("HaifuRuikeiGaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku12)
            Me.columnHaifuHasseiGaku13 = New Global.System.Data.DataColumn("HaifuHasseiGaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku13)
            Me.columnHaifuRuikeiGaku13 = New Global.System.Data.DataColumn("HaifuRuikeiGaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku13)
            Me.columnGyoRenban = New Global.System.Data.DataColumn("GyoRenban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiProjectGokeiHaifuHasseiWorkRow() As C_ZaiProjectGokeiHaifuHasseiWorkRow
            Return CType(Me.NewRow,C_ZaiProjectGokeiHaifuHasseiWorkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiProjectGokeiHaifuHasseiWorkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiProjectGokeiHaifuHasseiWorkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiProjectGokeiHaifuHasseiWorkRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiHaifuHasseiWorkRowChanged(Me, New C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEvent(CType(e.Row,C_ZaiProjectGokeiHaifuHasseiWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiProjectGokeiHaifuHasseiWorkRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiHaifuHasseiWorkRowChanging(Me, New C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEvent(CType(e.Row,C_ZaiProjectGokeiHaifuHasseiWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiProjectGokeiHaifuHasseiWorkRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiHaifuHasseiWorkRowDeleted(Me, New C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEvent(CType(e.Row,C_ZaiProjectGokeiHaifuHasseiWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiProjectGokeiHaifuHasseiWorkRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiHaifuHasseiWorkRowDeleting(Me, New C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEvent(CType(e.Row,C_ZaiProjectGokeiHaifuHasseiWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiProjectGokeiHaifuHasseiWorkRow(ByVal row As C_ZaiProjectGokeiHaifuHasseiWorkRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiProjectGokeiHaifuHasseiWorkData = New CZaiProjectGokeiHaifuHasseiWorkData()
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
            attribute2.FixedValue = "C_ZaiProjectGokeiHaifuHasseiWorkDataTable"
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
    Partial Public Class C_ZaiProjectGokeiHaifuHasseiWorkRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiProjectGokeiHaifuHasseiWork As C_ZaiProjectGokeiHaifuHasseiWorkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiProjectGokeiHaifuHasseiWork = CType(Me.Table,C_ZaiProjectGokeiHaifuHasseiWorkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKansetsuhiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KansetsuhiNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'KansetsuhiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKansetsuhiCode() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KansetsuhiCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'KansetsuhiCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKansetsuhiName() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KansetsuhiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'KansetsuhiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'BumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'BumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'BumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'KamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'GokeiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiCode() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiCode() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'GokeiCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiCodeChar() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'GokeiCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiHyojiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'GokeiHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.YosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.YosoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'YosoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKashiKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'KariKashiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLevelKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.LevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.LevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LevelKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.LevelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'LevelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.LevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.SeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeifuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.SeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'SeifuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeisakiNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.ShukeisakiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'ShukeisakiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KiKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'KiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuKishuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuKishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuKishuZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuKishuZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuKishuZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuKishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku6() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku6() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku7() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku7() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku8() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku8() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku9() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku9() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku10() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku10() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku11() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku11() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku12() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku12() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku13() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuHasseiGaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuRuikeiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku13() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'HaifuRuikeiGaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GyoRenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoRenban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GyoRenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiProjectGokeiHaifuHasseiWork' にある列 'GyoRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKansetsuhiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKansetsuhiNaibuIDNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKansetsuhiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKansetsuhiCodeNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKansetsuhiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKansetsuhiNameNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KansetsuhiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNaibuIDNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonCodeNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNameNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.BumonNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuKbnNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiNaibuIDNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiCodeNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeCharColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiCodeCharNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokeiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokeiHyojiNameNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GokeiHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.YosoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosoKbnNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.YosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKashiKbnNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyoKbnNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.LevelKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLevelKbnNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.LevelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.SeifuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeifuKbnNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.SeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.ShukeisakiNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShukeisakiNaibuIDNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.ShukeisakiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKiKbnNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.KiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuKishuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuKishuZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuKishuZandakaNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuKishuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku1Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku1Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuHasseiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuRuikeiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuRuikeiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.HaifuRuikeiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoRenbanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GyoRenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoRenbanNull()
            Me(Me.tableC_ZaiProjectGokeiHaifuHasseiWork.GyoRenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiProjectGokeiHaifuHasseiWorkRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiProjectGokeiHaifuHasseiWorkRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiProjectGokeiHaifuHasseiWorkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiProjectGokeiHaifuHasseiWorkRow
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
