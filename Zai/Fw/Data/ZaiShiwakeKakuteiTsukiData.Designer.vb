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
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiShiwakeKakuteiTsukiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ZaiShiwakeKakuteiTsukiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiShiwakeKakuteiTsukiData"
    
    Private tableM_ZaiShiwakeKakuteiTsuki As M_ZaiShiwakeKakuteiTsukiDataTable
    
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
            If (Not (ds.Tables("M_ZaiShiwakeKakuteiTsuki")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiShiwakeKakuteiTsukiDataTable(ds.Tables("M_ZaiShiwakeKakuteiTsuki")))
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
    Public ReadOnly Property M_ZaiShiwakeKakuteiTsuki() As M_ZaiShiwakeKakuteiTsukiDataTable
        Get
            Return Me.tableM_ZaiShiwakeKakuteiTsuki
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
        Dim cln As ZaiShiwakeKakuteiTsukiData = CType(MyBase.Clone,ZaiShiwakeKakuteiTsukiData)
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
            If (Not (ds.Tables("M_ZaiShiwakeKakuteiTsuki")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiShiwakeKakuteiTsukiDataTable(ds.Tables("M_ZaiShiwakeKakuteiTsuki")))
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
        Me.tableM_ZaiShiwakeKakuteiTsuki = CType(MyBase.Tables("M_ZaiShiwakeKakuteiTsuki"),M_ZaiShiwakeKakuteiTsukiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiShiwakeKakuteiTsuki) Is Nothing) Then
                Me.tableM_ZaiShiwakeKakuteiTsuki.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ZaiShiwakeKakuteiTsukiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_ZaiShiwakeKakuteiTsuki = New M_ZaiShiwakeKakuteiTsukiDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiShiwakeKakuteiTsuki)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiShiwakeKakuteiTsuki() As Boolean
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
        Dim ds As ZaiShiwakeKakuteiTsukiData = New ZaiShiwakeKakuteiTsukiData()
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
    Public Delegate Sub M_ZaiShiwakeKakuteiTsukiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiShiwakeKakuteiTsukiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_ZaiShiwakeKakuteiTsukiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiShiwakeKakuteiTsukiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn1 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn2 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn3 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn4 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn5 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn6 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn7 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn8 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn9 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn10 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn11 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn12 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbn13 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbnYoku1 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbnYoku2 As Global.System.Data.DataColumn
        
        Private columnKakuteiTsukiKbnYoku3 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn1 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn2 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn3 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn4 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn5 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn6 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn7 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn8 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn9 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn10 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn11 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn12 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbn13 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbnYoku1 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbnYoku2 As Global.System.Data.DataColumn
        
        Private columnKomonsakiKakuteiTsukiKbnYoku3 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiShiwakeKakuteiTsuki"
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
        Public ReadOnly Property KakuteiTsukiKbn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbn13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbn13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbnYoku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbnYoku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbnYoku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbnYoku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiTsukiKbnYoku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiTsukiKbnYoku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbn13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbn13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbnYoku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbnYoku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbnYoku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbnYoku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiKakuteiTsukiKbnYoku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiKakuteiTsukiKbnYoku3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiShiwakeKakuteiTsukiRow
            Get
                Return CType(Me.Rows(index),M_ZaiShiwakeKakuteiTsukiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShiwakeKakuteiTsukiRowChanging As M_ZaiShiwakeKakuteiTsukiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShiwakeKakuteiTsukiRowChanged As M_ZaiShiwakeKakuteiTsukiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShiwakeKakuteiTsukiRowDeleting As M_ZaiShiwakeKakuteiTsukiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShiwakeKakuteiTsukiRowDeleted As M_ZaiShiwakeKakuteiTsukiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiShiwakeKakuteiTsukiRow(ByVal row As M_ZaiShiwakeKakuteiTsukiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiShiwakeKakuteiTsukiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KakuteiTsukiKbn1 As Boolean,  _
                    ByVal KakuteiTsukiKbn2 As Boolean,  _
                    ByVal KakuteiTsukiKbn3 As Boolean,  _
                    ByVal KakuteiTsukiKbn4 As Boolean,  _
                    ByVal KakuteiTsukiKbn5 As Boolean,  _
                    ByVal KakuteiTsukiKbn6 As Boolean,  _
                    ByVal KakuteiTsukiKbn7 As Boolean,  _
                    ByVal KakuteiTsukiKbn8 As Boolean,  _
                    ByVal KakuteiTsukiKbn9 As Boolean,  _
                    ByVal KakuteiTsukiKbn10 As Boolean,  _
                    ByVal KakuteiTsukiKbn11 As Boolean,  _
                    ByVal KakuteiTsukiKbn12 As Boolean,  _
                    ByVal KakuteiTsukiKbn13 As Boolean,  _
                    ByVal KakuteiTsukiKbnYoku1 As Boolean,  _
                    ByVal KakuteiTsukiKbnYoku2 As Boolean,  _
                    ByVal KakuteiTsukiKbnYoku3 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn1 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn2 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn3 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn4 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn5 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn6 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn7 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn8 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn9 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn10 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn11 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn12 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbn13 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbnYoku1 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbnYoku2 As Boolean,  _
                    ByVal KomonsakiKakuteiTsukiKbnYoku3 As Boolean,  _
                    ByVal RowVersion As Byte(),  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_ZaiShiwakeKakuteiTsukiRow
            Dim rowM_ZaiShiwakeKakuteiTsukiRow As M_ZaiShiwakeKakuteiTsukiRow = CType(Me.NewRow,M_ZaiShiwakeKakuteiTsukiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KakuteiTsukiKbn1, KakuteiTsukiKbn2, KakuteiTsukiKbn3, KakuteiTsukiKbn4, KakuteiTsukiKbn5, KakuteiTsukiKbn6, KakuteiTsukiKbn7, KakuteiTsukiKbn8, KakuteiTsukiKbn9, KakuteiTsukiKbn10, KakuteiTsukiKbn11, KakuteiTsukiKbn12, KakuteiTsukiKbn13, KakuteiTsukiKbnYoku1, KakuteiTsukiKbnYoku2, KakuteiTsukiKbnYoku3, KomonsakiKakuteiTsukiKbn1, KomonsakiKakuteiTsukiKbn2, KomonsakiKakuteiTsukiKbn3, KomonsakiKakuteiTsukiKbn4, KomonsakiKakuteiTsukiKbn5, KomonsakiKakuteiTsukiKbn6, KomonsakiKakuteiTsukiKbn7, KomonsakiKakuteiTsukiKbn8, KomonsakiKakuteiTsukiKbn9, KomonsakiKakuteiTsukiKbn10, KomonsakiKakuteiTsukiKbn11, KomonsakiKakuteiTsukiKbn12, KomonsakiKakuteiTsukiKbn13, KomonsakiKakuteiTsukiKbnYoku1, KomonsakiKakuteiTsukiKbnYoku2, KomonsakiKakuteiTsukiKbnYoku3, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_ZaiShiwakeKakuteiTsukiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiShiwakeKakuteiTsukiRow)
            Return rowM_ZaiShiwakeKakuteiTsukiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_ZaiShiwakeKakuteiTsukiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_ZaiShiwakeKakuteiTsukiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiShiwakeKakuteiTsukiDataTable = CType(MyBase.Clone,M_ZaiShiwakeKakuteiTsukiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiShiwakeKakuteiTsukiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKakuteiTsukiKbn1 = MyBase.Columns("KakuteiTsukiKbn1")
            Me.columnKakuteiTsukiKbn2 = MyBase.Columns("KakuteiTsukiKbn2")
            Me.columnKakuteiTsukiKbn3 = MyBase.Columns("KakuteiTsukiKbn3")
            Me.columnKakuteiTsukiKbn4 = MyBase.Columns("KakuteiTsukiKbn4")
            Me.columnKakuteiTsukiKbn5 = MyBase.Columns("KakuteiTsukiKbn5")
            Me.columnKakuteiTsukiKbn6 = MyBase.Columns("KakuteiTsukiKbn6")
            Me.columnKakuteiTsukiKbn7 = MyBase.Columns("KakuteiTsukiKbn7")
            Me.columnKakuteiTsukiKbn8 = MyBase.Columns("KakuteiTsukiKbn8")
            Me.columnKakuteiTsukiKbn9 = MyBase.Columns("KakuteiTsukiKbn9")
            Me.columnKakuteiTsukiKbn10 = MyBase.Columns("KakuteiTsukiKbn10")
            Me.columnKakuteiTsukiKbn11 = MyBase.Columns("KakuteiTsukiKbn11")
            Me.columnKakuteiTsukiKbn12 = MyBase.Columns("KakuteiTsukiKbn12")
            Me.columnKakuteiTsukiKbn13 = MyBase.Columns("KakuteiTsukiKbn13")
            Me.columnKakuteiTsukiKbnYoku1 = MyBase.Columns("KakuteiTsukiKbnYoku1")
            Me.columnKakuteiTsukiKbnYoku2 = MyBase.Columns("KakuteiTsukiKbnYoku2")
            Me.columnKakuteiTsukiKbnYoku3 = MyBase.Columns("KakuteiTsukiKbnYoku3")
            Me.columnKomonsakiKakuteiTsukiKbn1 = MyBase.Columns("KomonsakiKakuteiTsukiKbn1")
            Me.columnKomonsakiKakuteiTsukiKbn2 = MyBase.Columns("KomonsakiKakuteiTsukiKbn2")
            Me.columnKomonsakiKakuteiTsukiKbn3 = MyBase.Columns("KomonsakiKakuteiTsukiKbn3")
            Me.columnKomonsakiKakuteiTsukiKbn4 = MyBase.Columns("KomonsakiKakuteiTsukiKbn4")
            Me.columnKomonsakiKakuteiTsukiKbn5 = MyBase.Columns("KomonsakiKakuteiTsukiKbn5")
            Me.columnKomonsakiKakuteiTsukiKbn6 = MyBase.Columns("KomonsakiKakuteiTsukiKbn6")
            Me.columnKomonsakiKakuteiTsukiKbn7 = MyBase.Columns("KomonsakiKakuteiTsukiKbn7")
            Me.columnKomonsakiKakuteiTsukiKbn8 = MyBase.Columns("KomonsakiKakuteiTsukiKbn8")
            Me.columnKomonsakiKakuteiTsukiKbn9 = MyBase.Columns("KomonsakiKakuteiTsukiKbn9")
            Me.columnKomonsakiKakuteiTsukiKbn10 = MyBase.Columns("KomonsakiKakuteiTsukiKbn10")
            Me.columnKomonsakiKakuteiTsukiKbn11 = MyBase.Columns("KomonsakiKakuteiTsukiKbn11")
            Me.columnKomonsakiKakuteiTsukiKbn12 = MyBase.Columns("KomonsakiKakuteiTsukiKbn12")
            Me.columnKomonsakiKakuteiTsukiKbn13 = MyBase.Columns("KomonsakiKakuteiTsukiKbn13")
            Me.columnKomonsakiKakuteiTsukiKbnYoku1 = MyBase.Columns("KomonsakiKakuteiTsukiKbnYoku1")
            Me.columnKomonsakiKakuteiTsukiKbnYoku2 = MyBase.Columns("KomonsakiKakuteiTsukiKbnYoku2")
            Me.columnKomonsakiKakuteiTsukiKbnYoku3 = MyBase.Columns("KomonsakiKakuteiTsukiKbnYoku3")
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
            Me.columnKakuteiTsukiKbn1 = New Global.System.Data.DataColumn("KakuteiTsukiKbn1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn1)
            Me.columnKakuteiTsukiKbn2 = New Global.System.Data.DataColumn("KakuteiTsukiKbn2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn2)
            Me.columnKakuteiTsukiKbn3 = New Global.System.Data.DataColumn("KakuteiTsukiKbn3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn3)
            Me.columnKakuteiTsukiKbn4 = New Global.System.Data.DataColumn("KakuteiTsukiKbn4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn4)
            Me.columnKakuteiTsukiKbn5 = New Global.System.Data.DataColumn("KakuteiTsukiKbn5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn5)
            Me.columnKakuteiTsukiKbn6 = New Global.System.Data.DataColumn("KakuteiTsukiKbn6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn6)
            Me.columnKakuteiTsukiKbn7 = New Global.System.Data.DataColumn("KakuteiTsukiKbn7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn7)
            Me.columnKakuteiTsukiKbn8 = New Global.System.Data.DataColumn("KakuteiTsukiKbn8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn8)
            Me.columnKakuteiTsukiKbn9 = New Global.System.Data.DataColumn("KakuteiTsukiKbn9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn9)
            Me.columnKakuteiTsukiKbn10 = New Global.System.Data.DataColumn("KakuteiTsukiKbn10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn10)
            Me.columnKakuteiTsukiKbn11 = New Global.System.Data.DataColumn("KakuteiTsukiKbn11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn11)
            Me.columnKakuteiTsukiKbn12 = New Global.System.Data.DataColumn("KakuteiTsukiKbn12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn12)
            Me.columnKakuteiTsukiKbn13 = New Global.System.Data.DataColumn("KakuteiTsukiKbn13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbn13)
            Me.columnKakuteiTsukiKbnYoku1 = New Global.System.Data.DataColumn("KakuteiTsukiKbnYoku1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbnYoku1)
            Me.columnKakuteiTsukiKbnYoku2 = New Global.System.Data.DataColumn("KakuteiTsukiKbnYoku2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbnYoku2)
            Me.columnKakuteiTsukiKbnYoku3 = New Global.System.Data.DataColumn("KakuteiTsukiKbnYoku3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiTsukiKbnYoku3)
            Me.columnKomonsakiKakuteiTsukiKbn1 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn1)
            Me.columnKomonsakiKakuteiTsukiKbn2 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn2)
            Me.columnKomonsakiKakuteiTsukiKbn3 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn3)
            Me.columnKomonsakiKakuteiTsukiKbn4 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn4)
            Me.columnKomonsakiKakuteiTsukiKbn5 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn5)
            Me.columnKomonsakiKakuteiTsukiKbn6 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn6)
            Me.columnKomonsakiKakuteiTsukiKbn7 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn7)
            Me.columnKomonsakiKakuteiTsukiKbn8 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn8)
            Me.columnKomonsakiKakuteiTsukiKbn9 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn9)
            Me.columnKomonsakiKakuteiTsukiKbn10 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn10)
            Me.columnKomonsakiKakuteiTsukiKbn11 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn11)
            Me.columnKomonsakiKakuteiTsukiKbn12 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn12)
            Me.columnKomonsakiKakuteiTsukiKbn13 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbn13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbn13)
            Me.columnKomonsakiKakuteiTsukiKbnYoku1 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbnYoku1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbnYoku1)
            Me.columnKomonsakiKakuteiTsukiKbnYoku2 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbnYoku2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbnYoku2)
            Me.columnKomonsakiKakuteiTsukiKbnYoku3 = New Global.System.Data.DataColumn("KomonsakiKakuteiTsukiKbnYoku3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiKakuteiTsukiKbnYoku3)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiShiwakeKakuteiTsukiRow() As M_ZaiShiwakeKakuteiTsukiRow
            Return CType(Me.NewRow,M_ZaiShiwakeKakuteiTsukiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiShiwakeKakuteiTsukiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiShiwakeKakuteiTsukiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiShiwakeKakuteiTsukiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeKakuteiTsukiRowChanged(Me, New M_ZaiShiwakeKakuteiTsukiRowChangeEvent(CType(e.Row,M_ZaiShiwakeKakuteiTsukiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiShiwakeKakuteiTsukiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeKakuteiTsukiRowChanging(Me, New M_ZaiShiwakeKakuteiTsukiRowChangeEvent(CType(e.Row,M_ZaiShiwakeKakuteiTsukiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiShiwakeKakuteiTsukiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeKakuteiTsukiRowDeleted(Me, New M_ZaiShiwakeKakuteiTsukiRowChangeEvent(CType(e.Row,M_ZaiShiwakeKakuteiTsukiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiShiwakeKakuteiTsukiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiShiwakeKakuteiTsukiRowDeleting(Me, New M_ZaiShiwakeKakuteiTsukiRowChangeEvent(CType(e.Row,M_ZaiShiwakeKakuteiTsukiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiShiwakeKakuteiTsukiRow(ByVal row As M_ZaiShiwakeKakuteiTsukiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiShiwakeKakuteiTsukiData = New ZaiShiwakeKakuteiTsukiData()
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
            attribute2.FixedValue = "M_ZaiShiwakeKakuteiTsukiDataTable"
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
    Partial Public Class M_ZaiShiwakeKakuteiTsukiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiShiwakeKakuteiTsuki As M_ZaiShiwakeKakuteiTsukiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiShiwakeKakuteiTsuki = CType(Me.Table,M_ZaiShiwakeKakuteiTsukiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn1() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn1() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn1Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn2() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn2() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn2Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn3() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn3() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn3Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn3' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn4() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn4() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn4Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn4' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn5() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn5() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn5Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn5' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn6() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn6() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn6Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn6' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn7() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn7() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn7Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn7' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn8() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn8() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn8Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn8' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn9() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn9() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn9Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn9' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn10() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn10() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn10Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn10' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn11() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn11() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn11Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn11' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn12() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn12() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn12Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn12' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbn13() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbn13() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn13Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbn13' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbnYoku1() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbnYoku1() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku1Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbnYoku1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbnYoku2() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbnYoku2() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku2Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbnYoku2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiTsukiKbnYoku3() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiTsukiKbnYoku3() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku3Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KakuteiTsukiKbnYoku3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn1() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn1() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn1Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn1' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn2() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn2() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn2Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn2' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn3() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn3() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn3Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn3' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn4() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn4() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn4Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn4' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn5() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn5() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn5Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn5' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn6() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn6() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn6Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn6' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn7() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn7() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn7Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn7' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn8() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn8() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn8Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn8' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn9() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn9() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn9Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn9' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn10() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn10() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn10Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn10' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn11() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn11() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn11Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn11' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn12() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn12() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn12Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn12' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbn13() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbn13() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn13Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbn13' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbnYoku1() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbnYoku1() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku1Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbnYoku1' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbnYoku2() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbnYoku2() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku2Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbnYoku2' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiKakuteiTsukiKbnYoku3() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiKakuteiTsukiKbnYoku3() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku3Column.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'KomonsakiKakuteiTsukiKbnYoku3' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'RowVersion' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'LastUpdateUserID' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShiwakeKakuteiTsuki' にある列 'LastUpdateTime' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn1Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn2Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn3Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn4Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn5Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn6Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn6Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn7Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn7Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn8Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn8Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn9Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn9Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn10Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn10Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn11Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn11Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn12Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn12Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbn13Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbn13Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbn13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbnYoku1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbnYoku1Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbnYoku2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbnYoku2Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiTsukiKbnYoku3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiTsukiKbnYoku3Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KakuteiTsukiKbnYoku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn1Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn2Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn3Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn4Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn5Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn6Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn6Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn7Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn7Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn8Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn8Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn9Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn9Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn10Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn10Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn11Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn11Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn12Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn12Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbn13Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbn13Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbn13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbnYoku1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbnYoku1Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbnYoku2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbnYoku2Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiKakuteiTsukiKbnYoku3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiKakuteiTsukiKbnYoku3Null()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.KomonsakiKakuteiTsukiKbnYoku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiShiwakeKakuteiTsuki.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiShiwakeKakuteiTsukiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiShiwakeKakuteiTsukiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiShiwakeKakuteiTsukiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiShiwakeKakuteiTsukiRow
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
