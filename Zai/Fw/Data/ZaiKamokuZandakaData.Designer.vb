'------------------------------------------------------------------------------
' Typed DataSet ZaiKamokuZandakaData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiKamokuZandakaData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ZaiKamokuZandakaData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiKamokuZandakaData"
    
    Private tableM_ZaiKamokuZandaka As M_ZaiKamokuZandakaDataTable
    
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
            If (Not (ds.Tables("M_ZaiKamokuZandaka")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiKamokuZandakaDataTable(ds.Tables("M_ZaiKamokuZandaka")))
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
    Public ReadOnly Property M_ZaiKamokuZandaka() As M_ZaiKamokuZandakaDataTable
        Get
            Return Me.tableM_ZaiKamokuZandaka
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
        Dim cln As ZaiKamokuZandakaData = CType(MyBase.Clone,ZaiKamokuZandakaData)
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
            If (Not (ds.Tables("M_ZaiKamokuZandaka")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiKamokuZandakaDataTable(ds.Tables("M_ZaiKamokuZandaka")))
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
        Me.tableM_ZaiKamokuZandaka = CType(MyBase.Tables("M_ZaiKamokuZandaka"),M_ZaiKamokuZandakaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiKamokuZandaka) Is Nothing) Then
                Me.tableM_ZaiKamokuZandaka.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ZaiKamokuZandakaData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_ZaiKamokuZandaka = New M_ZaiKamokuZandakaDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiKamokuZandaka)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiKamokuZandaka() As Boolean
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
        Dim ds As ZaiKamokuZandakaData = New ZaiKamokuZandakaData()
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
    Public Delegate Sub M_ZaiKamokuZandakaRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiKamokuZandakaRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_ZaiKamokuZandakaDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiKamokuZandakaRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKiKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnKishuZandaka As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiKamokuZandaka"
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
        Public ReadOnly Property KiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiKbn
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
        Public ReadOnly Property KarikataHasseiGaku1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku1KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku1KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku2KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku2KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku3KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku3KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku3KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku3KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku4KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku4KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku4KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku4KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku5KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku5KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku5KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku5KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku6KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku6KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku6KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku6KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku7KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku7KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku7KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku7KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku8KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku8KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku8KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku8KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku9KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku9KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku9KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku9KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku10KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku10KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku10KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku10KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku11KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku11KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku11KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku11KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku12KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku12KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku13KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataHasseiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataHasseiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KishuZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuZandaka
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiKamokuZandakaRow
            Get
                Return CType(Me.Rows(index),M_ZaiKamokuZandakaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKamokuZandakaRowChanging As M_ZaiKamokuZandakaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKamokuZandakaRowChanged As M_ZaiKamokuZandakaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKamokuZandakaRowDeleting As M_ZaiKamokuZandakaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiKamokuZandakaRowDeleted As M_ZaiKamokuZandakaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiKamokuZandakaRow(ByVal row As M_ZaiKamokuZandakaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiKamokuZandakaRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal KiKbn As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date, ByVal KarikataHasseiGaku1KessanNashi As Decimal, ByVal KashikataHasseiGaku1KessanNashi As Decimal, ByVal KarikataHasseiGaku2KessanNashi As Decimal, ByVal KashikataHasseiGaku2KessanNashi As Decimal, ByVal KarikataHasseiGaku3KessanNashi As Decimal, ByVal KashikataHasseiGaku3KessanNashi As Decimal, ByVal KarikataHasseiGaku4KessanNashi As Decimal, ByVal KashikataHasseiGaku4KessanNashi As Decimal, ByVal KarikataHasseiGaku5KessanNashi As Decimal, ByVal KashikataHasseiGaku5KessanNashi As Decimal, ByVal KarikataHasseiGaku6KessanNashi As Decimal, ByVal KashikataHasseiGaku6KessanNashi As Decimal, ByVal KarikataHasseiGaku7KessanNashi As Decimal, ByVal KashikataHasseiGaku7KessanNashi As Decimal, ByVal KarikataHasseiGaku8KessanNashi As Decimal, ByVal KashikataHasseiGaku8KessanNashi As Decimal, ByVal KarikataHasseiGaku9KessanNashi As Decimal, ByVal KashikataHasseiGaku9KessanNashi As Decimal, ByVal KarikataHasseiGaku10KessanNashi As Decimal, ByVal KashikataHasseiGaku10KessanNashi As Decimal, ByVal KarikataHasseiGaku11KessanNashi As Decimal, ByVal KashikataHasseiGaku11KessanNashi As Decimal, ByVal KarikataHasseiGaku1 As Decimal, ByVal KashikataHasseiGaku1 As Decimal, ByVal KarikataHasseiGaku2 As Decimal, ByVal KashikataHasseiGaku2 As Decimal, ByVal KarikataHasseiGaku3 As Decimal, ByVal KashikataHasseiGaku3 As Decimal, ByVal KarikataHasseiGaku4 As Decimal, ByVal KashikataHasseiGaku4 As Decimal, ByVal KarikataHasseiGaku5 As Decimal, ByVal KashikataHasseiGaku5 As Decimal, ByVal KarikataHasseiGaku6 As Decimal, ByVal KashikataHasseiGaku6 As Decimal, ByVal KarikataHasseiGaku7 As Decimal, ByVal KashikataHasseiGaku7 As Decimal, ByVal KarikataHasseiGaku8 As Decimal, ByVal KashikataHasseiGaku8 As Decimal, ByVal KarikataHasseiGaku9 As Decimal, ByVal KashikataHasseiGaku9 As Decimal, ByVal KarikataHasseiGaku10 As Decimal, ByVal KashikataHasseiGaku10 As Decimal, ByVal KarikataHasseiGaku11 As Decimal, ByVal KashikataHasseiGaku11 As Decimal, ByVal KarikataHasseiGaku12KessanNashi As Decimal, ByVal KashikataHasseiGaku12KessanNashi As Decimal, ByVal KarikataHasseiGaku12 As Decimal, ByVal KashikataHasseiGaku12 As Decimal, ByVal KarikataHasseiGaku13KessanNashi As Decimal, ByVal KashikataHasseiGaku13KessanNashi As Decimal, ByVal KarikataHasseiGaku13 As Decimal, ByVal KashikataHasseiGaku13 As Decimal, ByVal KishuZandaka As Decimal) As M_ZaiKamokuZandakaRow
            Dim rowM_ZaiKamokuZandakaRow As M_ZaiKamokuZandakaRow = CType(Me.NewRow,M_ZaiKamokuZandakaRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KamokuNaibuID, KiKbn, RowVersion, LastUpdateUserID, LastUpdateTime, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, KarikataHasseiGaku2, KashikataHasseiGaku2, KarikataHasseiGaku3, KashikataHasseiGaku3, KarikataHasseiGaku4, KashikataHasseiGaku4, KarikataHasseiGaku5, KashikataHasseiGaku5, KarikataHasseiGaku6, KashikataHasseiGaku6, KarikataHasseiGaku7, KashikataHasseiGaku7, KarikataHasseiGaku8, KashikataHasseiGaku8, KarikataHasseiGaku9, KashikataHasseiGaku9, KarikataHasseiGaku10, KashikataHasseiGaku10, KarikataHasseiGaku11, KashikataHasseiGaku11, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, KarikataHasseiGaku12, KashikataHasseiGaku12, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, KarikataHasseiGaku13, KashikataHasseiGaku13, KishuZandaka}
            rowM_ZaiKamokuZandakaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiKamokuZandakaRow)
            Return rowM_ZaiKamokuZandakaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiKamokuZandakaDataTable = CType(MyBase.Clone,M_ZaiKamokuZandakaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiKamokuZandakaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnKiKbn = MyBase.Columns("KiKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnKarikataHasseiGaku1KessanNashi = MyBase.Columns("KarikataHasseiGaku1KessanNashi")
            Me.columnKashikataHasseiGaku1KessanNashi = MyBase.Columns("KashikataHasseiGaku1KessanNashi")
            Me.columnKarikataHasseiGaku2KessanNashi = MyBase.Columns("KarikataHasseiGaku2KessanNashi")
            Me.columnKashikataHasseiGaku2KessanNashi = MyBase.Columns("KashikataHasseiGaku2KessanNashi")
            Me.columnKarikataHasseiGaku3KessanNashi = MyBase.Columns("KarikataHasseiGaku3KessanNashi")
            Me.columnKashikataHasseiGaku3KessanNashi = MyBase.Columns("KashikataHasseiGaku3KessanNashi")
            Me.columnKarikataHasseiGaku4KessanNashi = MyBase.Columns("KarikataHasseiGaku4KessanNashi")
            Me.columnKashikataHasseiGaku4KessanNashi = MyBase.Columns("KashikataHasseiGaku4KessanNashi")
            Me.columnKarikataHasseiGaku5KessanNashi = MyBase.Columns("KarikataHasseiGaku5KessanNashi")
            Me.columnKashikataHasseiGaku5KessanNashi = MyBase.Columns("KashikataHasseiGaku5KessanNashi")
            Me.columnKarikataHasseiGaku6KessanNashi = MyBase.Columns("KarikataHasseiGaku6KessanNashi")
            Me.columnKashikataHasseiGaku6KessanNashi = MyBase.Columns("KashikataHasseiGaku6KessanNashi")
            Me.columnKarikataHasseiGaku7KessanNashi = MyBase.Columns("KarikataHasseiGaku7KessanNashi")
            Me.columnKashikataHasseiGaku7KessanNashi = MyBase.Columns("KashikataHasseiGaku7KessanNashi")
            Me.columnKarikataHasseiGaku8KessanNashi = MyBase.Columns("KarikataHasseiGaku8KessanNashi")
            Me.columnKashikataHasseiGaku8KessanNashi = MyBase.Columns("KashikataHasseiGaku8KessanNashi")
            Me.columnKarikataHasseiGaku9KessanNashi = MyBase.Columns("KarikataHasseiGaku9KessanNashi")
            Me.columnKashikataHasseiGaku9KessanNashi = MyBase.Columns("KashikataHasseiGaku9KessanNashi")
            Me.columnKarikataHasseiGaku10KessanNashi = MyBase.Columns("KarikataHasseiGaku10KessanNashi")
            Me.columnKashikataHasseiGaku10KessanNashi = MyBase.Columns("KashikataHasseiGaku10KessanNashi")
            Me.columnKarikataHasseiGaku11KessanNashi = MyBase.Columns("KarikataHasseiGaku11KessanNashi")
            Me.columnKashikataHasseiGaku11KessanNashi = MyBase.Columns("KashikataHasseiGaku11KessanNashi")
            Me.columnKarikataHasseiGaku1 = MyBase.Columns("KarikataHasseiGaku1")
            Me.columnKashikataHasseiGaku1 = MyBase.Columns("KashikataHasseiGaku1")
            Me.columnKarikataHasseiGaku2 = MyBase.Columns("KarikataHasseiGaku2")
            Me.columnKashikataHasseiGaku2 = MyBase.Columns("KashikataHasseiGaku2")
            Me.columnKarikataHasseiGaku3 = MyBase.Columns("KarikataHasseiGaku3")
            Me.columnKashikataHasseiGaku3 = MyBase.Columns("KashikataHasseiGaku3")
            Me.columnKarikataHasseiGaku4 = MyBase.Columns("KarikataHasseiGaku4")
            Me.columnKashikataHasseiGaku4 = MyBase.Columns("KashikataHasseiGaku4")
            Me.columnKarikataHasseiGaku5 = MyBase.Columns("KarikataHasseiGaku5")
            Me.columnKashikataHasseiGaku5 = MyBase.Columns("KashikataHasseiGaku5")
            Me.columnKarikataHasseiGaku6 = MyBase.Columns("KarikataHasseiGaku6")
            Me.columnKashikataHasseiGaku6 = MyBase.Columns("KashikataHasseiGaku6")
            Me.columnKarikataHasseiGaku7 = MyBase.Columns("KarikataHasseiGaku7")
            Me.columnKashikataHasseiGaku7 = MyBase.Columns("KashikataHasseiGaku7")
            Me.columnKarikataHasseiGaku8 = MyBase.Columns("KarikataHasseiGaku8")
            Me.columnKashikataHasseiGaku8 = MyBase.Columns("KashikataHasseiGaku8")
            Me.columnKarikataHasseiGaku9 = MyBase.Columns("KarikataHasseiGaku9")
            Me.columnKashikataHasseiGaku9 = MyBase.Columns("KashikataHasseiGaku9")
            Me.columnKarikataHasseiGaku10 = MyBase.Columns("KarikataHasseiGaku10")
            Me.columnKashikataHasseiGaku10 = MyBase.Columns("KashikataHasseiGaku10")
            Me.columnKarikataHasseiGaku11 = MyBase.Columns("KarikataHasseiGaku11")
            Me.columnKashikataHasseiGaku11 = MyBase.Columns("KashikataHasseiGaku11")
            Me.columnKarikataHasseiGaku12KessanNashi = MyBase.Columns("KarikataHasseiGaku12KessanNashi")
            Me.columnKashikataHasseiGaku12KessanNashi = MyBase.Columns("KashikataHasseiGaku12KessanNashi")
            Me.columnKarikataHasseiGaku12 = MyBase.Columns("KarikataHasseiGaku12")
            Me.columnKashikataHasseiGaku12 = MyBase.Columns("KashikataHasseiGaku12")
            Me.columnKarikataHasseiGaku13KessanNashi = MyBase.Columns("KarikataHasseiGaku13KessanNashi")
            Me.columnKashikataHasseiGaku13KessanNashi = MyBase.Columns("KashikataHasseiGaku13KessanNashi")
            Me.columnKarikataHasseiGaku13 = MyBase.Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = MyBase.Columns("KashikataHasseiGaku13")
            Me.columnKishuZandaka = MyBase.Columns("KishuZandaka")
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
            Me.columnKiKbn = New Global.System.Data.DataColumn("KiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnKarikataHasseiGaku1KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku1KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku1KessanNashi)
            Me.columnKashikataHasseiGaku1KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku1KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku1KessanNashi)
            Me.columnKarikataHasseiGaku2KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku2KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku2KessanNashi)
            Me.columnKashikataHasseiGaku2KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku2KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku2KessanNashi)
            Me.columnKarikataHasseiGaku3KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku3KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku3KessanNashi)
            Me.columnKashikataHasseiGaku3KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku3KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku3KessanNashi)
            Me.columnKarikataHasseiGaku4KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku4KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku4KessanNashi)
            Me.columnKashikataHasseiGaku4KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku4KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku4KessanNashi)
            Me.columnKarikataHasseiGaku5KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku5KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku5KessanNashi)
            Me.columnKashikataHasseiGaku5KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku5KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku5KessanNashi)
            Me.columnKarikataHasseiGaku6KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku6KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku6KessanNashi)
            Me.columnKashikataHasseiGaku6KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku6KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku6KessanNashi)
            Me.columnKarikataHasseiGaku7KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku7KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku7KessanNashi)
            Me.columnKashikataHasseiGaku7KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku7KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku7KessanNashi)
            Me.columnKarikataHasseiGaku8KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku8KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku8KessanNashi)
            Me.columnKashikataHasseiGaku8KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku8KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku8KessanNashi)
            Me.columnKarikataHasseiGaku9KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku9KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku9KessanNashi)
            Me.columnKashikataHasseiGaku9KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku9KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku9KessanNashi)
            Me.columnKarikataHasseiGaku10KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku10KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku10KessanNashi)
            Me.columnKashikataHasseiGaku10KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku10KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku10KessanNashi)
            Me.columnKarikataHasseiGaku11KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku11KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku11KessanNashi)
            Me.columnKashikataHasseiGaku11KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku11KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku11KessanNashi)
            Me.columnKarikataHasseiGaku1 = New Global.System.Data.DataColumn("KarikataHasseiGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku1)
            Me.columnKashikataHasseiGaku1 = New Global.System.Data.DataColumn("KashikataHasseiGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku1)
            Me.columnKarikataHasseiGaku2 = New Global.System.Data.DataColumn("KarikataHasseiGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku2)
            Me.columnKashikataHasseiGaku2 = New Global.System.Data.DataColumn("KashikataHasseiGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku2)
            Me.columnKarikataHasseiGaku3 = New Global.System.Data.DataColumn("KarikataHasseiGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku3)
            Me.columnKashikataHasseiGaku3 = New Global.System.Data.DataColumn("KashikataHasseiGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku3)
            Me.columnKarikataHasseiGaku4 = New Global.System.Data.DataColumn("KarikataHasseiGaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku4)
            Me.columnKashikataHasseiGaku4 = New Global.System.Data.DataColumn("KashikataHasseiGaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku4)
            Me.columnKarikataHasseiGaku5 = New Global.System.Data.DataColumn("KarikataHasseiGaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku5)
            Me.columnKashikataHasseiGaku5 = New Global.System.Data.DataColumn("KashikataHasseiGaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku5)
            Me.columnKarikataHasseiGaku6 = New Global.System.Data.DataColumn("KarikataHasseiGaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku6)
            Me.columnKashikataHasseiGaku6 = New Global.System.Data.DataColumn("KashikataHasseiGaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku6)
            Me.columnKarikataHasseiGaku7 = New Global.System.Data.DataColumn("KarikataHasseiGaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku7)
            Me.columnKashikataHasseiGaku7 = New Global.System.Data.DataColumn("KashikataHasseiGaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku7)
            Me.columnKarikataHasseiGaku8 = New Global.System.Data.DataColumn("KarikataHasseiGaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku8)
            Me.columnKashikataHasseiGaku8 = New Global.System.Data.DataColumn("KashikataHasseiGaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku8)
            Me.columnKarikataHasseiGaku9 = New Global.System.Data.DataColumn("KarikataHasseiGaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku9)
            Me.columnKashikataHasseiGaku9 = New Global.System.Data.DataColumn("KashikataHasseiGaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku9)
            Me.columnKarikataHasseiGaku10 = New Global.System.Data.DataColumn("KarikataHasseiGaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku10)
            Me.columnKashikataHasseiGaku10 = New Global.System.Data.DataColumn("KashikataHasseiGaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku10)
            Me.columnKarikataHasseiGaku11 = New Global.System.Data.DataColumn("KarikataHasseiGaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku11)
            Me.columnKashikataHasseiGaku11 = New Global.System.Data.DataColumn("KashikataHasseiGaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku11)
            Me.columnKarikataHasseiGaku12KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku12KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku12KessanNashi)
            Me.columnKashikataHasseiGaku12KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku12KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku12KessanNashi)
            Me.columnKarikataHasseiGaku12 = New Global.System.Data.DataColumn("KarikataHasseiGaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku12)
            Me.columnKashikataHasseiGaku12 = New Global.System.Data.DataColumn("KashikataHasseiGaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku12)
            Me.columnKarikataHasseiGaku13KessanNashi = New Global.System.Data.DataColumn("KarikataHasseiGaku13KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku13KessanNashi)
            Me.columnKashikataHasseiGaku13KessanNashi = New Global.System.Data.DataColumn("KashikataHasseiGaku13KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku13KessanNashi)
            Me.columnKarikataHasseiGaku13 = New Global.System.Data.DataColumn("KarikataHasseiGaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku13)
            Me.columnKashikataHasseiGaku13 = New Global.System.Data.DataColumn("KashikataHasseiGaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku13)
            Me.columnKishuZandaka = New Global.System.Data.DataColumn("KishuZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuZandaka)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiKamokuZandakaRow() As M_ZaiKamokuZandakaRow
            Return CType(Me.NewRow,M_ZaiKamokuZandakaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiKamokuZandakaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiKamokuZandakaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiKamokuZandakaRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiKamokuZandakaRowChanged(Me, New M_ZaiKamokuZandakaRowChangeEvent(CType(e.Row,M_ZaiKamokuZandakaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiKamokuZandakaRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiKamokuZandakaRowChanging(Me, New M_ZaiKamokuZandakaRowChangeEvent(CType(e.Row,M_ZaiKamokuZandakaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiKamokuZandakaRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiKamokuZandakaRowDeleted(Me, New M_ZaiKamokuZandakaRowChangeEvent(CType(e.Row,M_ZaiKamokuZandakaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiKamokuZandakaRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiKamokuZandakaRowDeleting(Me, New M_ZaiKamokuZandakaRowChangeEvent(CType(e.Row,M_ZaiKamokuZandakaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiKamokuZandakaRow(ByVal row As M_ZaiKamokuZandakaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiKamokuZandakaData = New ZaiKamokuZandakaData()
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
            attribute2.FixedValue = "M_ZaiKamokuZandakaDataTable"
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
    Partial Public Class M_ZaiKamokuZandakaRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiKamokuZandaka As M_ZaiKamokuZandakaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiKamokuZandaka = CType(Me.Table,M_ZaiKamokuZandakaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKamokuZandaka.JimushoIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'JimushoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKamokuZandaka.NaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'NaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKamokuZandaka.KamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KiKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKamokuZandaka.KiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiKamokuZandaka.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKamokuZandaka.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiKamokuZandaka.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku1KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku1KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku2KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku2KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku3KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku3KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku4KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku4KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku5KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku5KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku6KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku6KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku7KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku7KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku8KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku8KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku9KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku9KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku10KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku10KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku11KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku11KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku10() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku10() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku11() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku11() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku11() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku12KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku12KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku12() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku13KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku13KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKishuZandaka() As Object
            Get
                Return Me(Me.tableM_ZaiKamokuZandaka.KishuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KishuZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKamokuZandaka.KishuZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKamokuZandaka' にある列 'KishuZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKamokuZandaka.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableM_ZaiKamokuZandaka.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableM_ZaiKamokuZandaka.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNaibuIDNull()
            Me(Me.tableM_ZaiKamokuZandaka.KamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKiKbnNull()
            Me(Me.tableM_ZaiKamokuZandaka.KiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiKamokuZandaka.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiKamokuZandaka.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiKamokuZandaka.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku1KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku1KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku2KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku2KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku3KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku3KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku4KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku4KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku5KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku5KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku6KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku6KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku7KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku7KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku8KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku8KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku9KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku9KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku10KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku10KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku11KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku11KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku1Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku1Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku2Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku2Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku3Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku3Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku4Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku4Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku5Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku5Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku6Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku6Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku7Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku7Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku8Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku8Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku9Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku9Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku10Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku10Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku11Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku11Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku12KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku12KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku12Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku12Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku13KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku13KessanNashiNull()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataHasseiGaku13Null()
            Me(Me.tableM_ZaiKamokuZandaka.KarikataHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataHasseiGaku13Null()
            Me(Me.tableM_ZaiKamokuZandaka.KashikataHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKishuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKamokuZandaka.KishuZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKishuZandakaNull()
            Me(Me.tableM_ZaiKamokuZandaka.KishuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiKamokuZandakaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiKamokuZandakaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiKamokuZandakaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiKamokuZandakaRow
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
