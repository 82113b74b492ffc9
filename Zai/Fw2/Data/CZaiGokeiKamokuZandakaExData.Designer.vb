Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiGokeiKamokuZandakaExData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiGokeiKamokuZandakaExData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiGokeiKamokuZandakaExData"
    
    Private tableC_ZaiGokeiKamokuZandakaEx As C_ZaiGokeiKamokuZandakaExDataTable
    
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
            If (Not (ds.Tables("C_ZaiGokeiKamokuZandakaEx")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiGokeiKamokuZandakaExDataTable(ds.Tables("C_ZaiGokeiKamokuZandakaEx")))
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
    Public ReadOnly Property C_ZaiGokeiKamokuZandakaEx() As C_ZaiGokeiKamokuZandakaExDataTable
        Get
            Return Me.tableC_ZaiGokeiKamokuZandakaEx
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
        Dim cln As CZaiGokeiKamokuZandakaExData = CType(MyBase.Clone,CZaiGokeiKamokuZandakaExData)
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
            If (Not (ds.Tables("C_ZaiGokeiKamokuZandakaEx")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiGokeiKamokuZandakaExDataTable(ds.Tables("C_ZaiGokeiKamokuZandakaEx")))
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
        Me.tableC_ZaiGokeiKamokuZandakaEx = CType(MyBase.Tables("C_ZaiGokeiKamokuZandakaEx"),C_ZaiGokeiKamokuZandakaExDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiGokeiKamokuZandakaEx) Is Nothing) Then
                Me.tableC_ZaiGokeiKamokuZandakaEx.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiGokeiKamokuZandakaExData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiGokeiKamokuZandakaEx = New C_ZaiGokeiKamokuZandakaExDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiGokeiKamokuZandakaEx)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiGokeiKamokuZandakaEx() As Boolean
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
        Dim ds As CZaiGokeiKamokuZandakaExData = New CZaiGokeiKamokuZandakaExData()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiGokeiKamokuZandakaExDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiGokeiKamokuZandakaExRow)
        
        Private columnGokeiNaibuID As Global.System.Data.DataColumn
        
        Private columnGokeiCode As Global.System.Data.DataColumn
        
        Private columnGokeiCodeChar As Global.System.Data.DataColumn
        
        Private columnGokeiHyojiName As Global.System.Data.DataColumn
        
        Private columnYosoKbn As Global.System.Data.DataColumn
        
        Private columnKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnBSPLKbn As Global.System.Data.DataColumn
        
        Private columnHyoKbn As Global.System.Data.DataColumn
        
        Private columnLevelKbn As Global.System.Data.DataColumn
        
        Private columnSeifuKbn As Global.System.Data.DataColumn
        
        Private columnShukeisakiNaibuID As Global.System.Data.DataColumn
        
        Private columnKishuZandaka As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka1KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka2KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka3KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka4KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka5KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka6KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka7KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka8KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka9KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka10KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka11KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka12KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka13KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnZandaka1 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnZandaka2 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnZandaka3 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnZandaka4 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnZandaka5 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnZandaka6 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnZandaka7 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnZandaka8 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnZandaka9 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnZandaka10 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnZandaka11 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnZandaka12 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnZandaka13 As Global.System.Data.DataColumn
        
        Private columnIsItem1KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem2KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem3KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem4KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem5KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem6KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem7KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem8KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem9KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem10KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem11KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem12KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem13KessanNashi As Global.System.Data.DataColumn
        
        Private columnIsItem1 As Global.System.Data.DataColumn
        
        Private columnIsItem2 As Global.System.Data.DataColumn
        
        Private columnIsItem3 As Global.System.Data.DataColumn
        
        Private columnIsItem4 As Global.System.Data.DataColumn
        
        Private columnIsItem5 As Global.System.Data.DataColumn
        
        Private columnIsItem6 As Global.System.Data.DataColumn
        
        Private columnIsItem7 As Global.System.Data.DataColumn
        
        Private columnIsItem8 As Global.System.Data.DataColumn
        
        Private columnIsItem9 As Global.System.Data.DataColumn
        
        Private columnIsItem10 As Global.System.Data.DataColumn
        
        Private columnIsItem11 As Global.System.Data.DataColumn
        
        Private columnIsItem12 As Global.System.Data.DataColumn
        
        Private columnIsItem13 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiGokeiKamokuZandakaEx"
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
        Public ReadOnly Property BSPLKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSPLKbn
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
        Public ReadOnly Property KishuZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuZandaka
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
        Public ReadOnly Property HasseiGaku1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku1KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zandaka1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka1KessanNashi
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
        Public ReadOnly Property HasseiGaku2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku2KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zandaka2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka2KessanNashi
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokeiKamokuZandakaExRowChanging As C_ZaiGokeiKamokuZandakaExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokeiKamokuZandakaExRowChanged As C_ZaiGokeiKamokuZandakaExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokeiKamokuZandakaExRowDeleting As C_ZaiGokeiKamokuZandakaExRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokeiKamokuZandakaExRowDeleted As C_ZaiGokeiKamokuZandakaExRowChangeEventHandler
        
    End Class
    
End Class
