'------------------------------------------------------------------------------
' Typed DataSet CZaiCf3kiHikakuCFKeisanshoOutputHeaderData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCf3kiHikakuCFKeisanshoOutputHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiCf3kiHikakuCFKeisanshoOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCf3kiHikakuCFKeisanshoOutputHeaderData"
    
    Private tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable
    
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
            If (Not (ds.Tables("C_ZaiCf3kiHikakuCFKeisanshoOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable(ds.Tables("C_ZaiCf3kiHikakuCFKeisanshoOutputHeader")))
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
    Public ReadOnly Property C_ZaiCf3kiHikakuCFKeisanshoOutputHeader() As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable
        Get
            Return Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader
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
        Dim cln As CZaiCf3kiHikakuCFKeisanshoOutputHeaderData = CType(MyBase.Clone,CZaiCf3kiHikakuCFKeisanshoOutputHeaderData)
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
            If (Not (ds.Tables("C_ZaiCf3kiHikakuCFKeisanshoOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable(ds.Tables("C_ZaiCf3kiHikakuCFKeisanshoOutputHeader")))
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
        Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader = CType(MyBase.Tables("C_ZaiCf3kiHikakuCFKeisanshoOutputHeader"),C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader) Is Nothing) Then
                Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiCf3kiHikakuCFKeisanshoOutputHeaderData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader = New C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiCf3kiHikakuCFKeisanshoOutputHeader() As Boolean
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
        Dim ds As CZaiCf3kiHikakuCFKeisanshoOutputHeaderData = New CZaiCf3kiHikakuCFKeisanshoOutputHeaderData()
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
    Public Delegate Sub C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow)
        
        Private columnFromKeisanKikanGGG As Global.System.Data.DataColumn
        
        Private columnFromKeisanKikanYY As Global.System.Data.DataColumn
        
        Private columnFromKeisanKikanMM As Global.System.Data.DataColumn
        
        Private columnFromKeisanKikanDD As Global.System.Data.DataColumn
        
        Private columnToKeisanKikanYY As Global.System.Data.DataColumn
        
        Private columnToKeisanKikanDD As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendo1 As Global.System.Data.DataColumn
        
        Private columnToJigyoNendo1 As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendo2 As Global.System.Data.DataColumn
        
        Private columnToJigyoNendo2 As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendo3 As Global.System.Data.DataColumn
        
        Private columnToJigyoNendo3 As Global.System.Data.DataColumn
        
        Private columnKeisanKikanKbn As Global.System.Data.DataColumn
        
        Private columnFromChushakuTsuki As Global.System.Data.DataColumn
        
        Private columnToChushakuTsuki As Global.System.Data.DataColumn
        
        Private columnTanni As Global.System.Data.DataColumn
        
        Private columnToKeisanKikanGGG As Global.System.Data.DataColumn
        
        Private columnToKeisanKikanMM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiCf3kiHikakuCFKeisanshoOutputHeader"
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
        Public ReadOnly Property FromKeisanKikanGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKeisanKikanGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKeisanKikanYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKeisanKikanYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKeisanKikanMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKeisanKikanMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromKeisanKikanDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKeisanKikanDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKeisanKikanYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKeisanKikanYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKeisanKikanDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKeisanKikanDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromJigyoNendo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToJigyoNendo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeisanKikanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeisanKikanKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromChushakuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromChushakuTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToChushakuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToChushakuTsuki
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
        Public ReadOnly Property ToKeisanKikanGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKeisanKikanGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToKeisanKikanMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKeisanKikanMM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChanging As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChanged As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowDeleting As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowDeleted As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow(ByVal row As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow(ByVal FromKeisanKikanGGG As String, ByVal FromKeisanKikanYY As String, ByVal FromKeisanKikanMM As String, ByVal FromKeisanKikanDD As String, ByVal ToKeisanKikanYY As String, ByVal ToKeisanKikanDD As String, ByVal FromJigyoNendo1 As String, ByVal ToJigyoNendo1 As String, ByVal FromJigyoNendo2 As String, ByVal ToJigyoNendo2 As String, ByVal FromJigyoNendo3 As String, ByVal ToJigyoNendo3 As String, ByVal KeisanKikanKbn As String, ByVal FromChushakuTsuki As String, ByVal ToChushakuTsuki As String, ByVal Tanni As String, ByVal ToKeisanKikanGGG As String, ByVal ToKeisanKikanMM As String) As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow
            Dim rowC_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow = CType(Me.NewRow,C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow)
            Dim columnValuesArray() As Object = New Object() {FromKeisanKikanGGG, FromKeisanKikanYY, FromKeisanKikanMM, FromKeisanKikanDD, ToKeisanKikanYY, ToKeisanKikanDD, FromJigyoNendo1, ToJigyoNendo1, FromJigyoNendo2, ToJigyoNendo2, FromJigyoNendo3, ToJigyoNendo3, KeisanKikanKbn, FromChushakuTsuki, ToChushakuTsuki, Tanni, ToKeisanKikanGGG, ToKeisanKikanMM}
            rowC_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow)
            Return rowC_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable = CType(MyBase.Clone,C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFromKeisanKikanGGG = MyBase.Columns("FromKeisanKikanGGG")
            Me.columnFromKeisanKikanYY = MyBase.Columns("FromKeisanKikanYY")
            Me.columnFromKeisanKikanMM = MyBase.Columns("FromKeisanKikanMM")
            Me.columnFromKeisanKikanDD = MyBase.Columns("FromKeisanKikanDD")
            Me.columnToKeisanKikanYY = MyBase.Columns("ToKeisanKikanYY")
            Me.columnToKeisanKikanDD = MyBase.Columns("ToKeisanKikanDD")
            Me.columnFromJigyoNendo1 = MyBase.Columns("FromJigyoNendo1")
            Me.columnToJigyoNendo1 = MyBase.Columns("ToJigyoNendo1")
            Me.columnFromJigyoNendo2 = MyBase.Columns("FromJigyoNendo2")
            Me.columnToJigyoNendo2 = MyBase.Columns("ToJigyoNendo2")
            Me.columnFromJigyoNendo3 = MyBase.Columns("FromJigyoNendo3")
            Me.columnToJigyoNendo3 = MyBase.Columns("ToJigyoNendo3")
            Me.columnKeisanKikanKbn = MyBase.Columns("KeisanKikanKbn")
            Me.columnFromChushakuTsuki = MyBase.Columns("FromChushakuTsuki")
            Me.columnToChushakuTsuki = MyBase.Columns("ToChushakuTsuki")
            Me.columnTanni = MyBase.Columns("Tanni")
            Me.columnToKeisanKikanGGG = MyBase.Columns("ToKeisanKikanGGG")
            Me.columnToKeisanKikanMM = MyBase.Columns("ToKeisanKikanMM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFromKeisanKikanGGG = New Global.System.Data.DataColumn("FromKeisanKikanGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKeisanKikanGGG)
            Me.columnFromKeisanKikanYY = New Global.System.Data.DataColumn("FromKeisanKikanYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKeisanKikanYY)
            Me.columnFromKeisanKikanMM = New Global.System.Data.DataColumn("FromKeisanKikanMM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKeisanKikanMM)
            Me.columnFromKeisanKikanDD = New Global.System.Data.DataColumn("FromKeisanKikanDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKeisanKikanDD)
            Me.columnToKeisanKikanYY = New Global.System.Data.DataColumn("ToKeisanKikanYY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKeisanKikanYY)
            Me.columnToKeisanKikanDD = New Global.System.Data.DataColumn("ToKeisanKikanDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKeisanKikanDD)
            Me.columnFromJigyoNendo1 = New Global.System.Data.DataColumn("FromJigyoNendo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendo1)
            Me.columnToJigyoNendo1 = New Global.System.Data.DataColumn("ToJigyoNendo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendo1)
            Me.columnFromJigyoNendo2 = New Global.System.Data.DataColumn("FromJigyoNendo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendo2)
            Me.columnToJigyoNendo2 = New Global.System.Data.DataColumn("ToJigyoNendo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendo2)
            Me.columnFromJigyoNendo3 = New Global.System.Data.DataColumn("FromJigyoNendo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendo3)
            Me.columnToJigyoNendo3 = New Global.System.Data.DataColumn("ToJigyoNendo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendo3)
            Me.columnKeisanKikanKbn = New Global.System.Data.DataColumn("KeisanKikanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeisanKikanKbn)
            Me.columnFromChushakuTsuki = New Global.System.Data.DataColumn("FromChushakuTsuki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromChushakuTsuki)
            Me.columnToChushakuTsuki = New Global.System.Data.DataColumn("ToChushakuTsuki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToChushakuTsuki)
            Me.columnTanni = New Global.System.Data.DataColumn("Tanni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanni)
            Me.columnToKeisanKikanGGG = New Global.System.Data.DataColumn("ToKeisanKikanGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKeisanKikanGGG)
            Me.columnToKeisanKikanMM = New Global.System.Data.DataColumn("ToKeisanKikanMM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKeisanKikanMM)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow() As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow
            Return CType(Me.NewRow,C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChanged(Me, New C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChanging(Me, New C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowDeleted(Me, New C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowDeleting(Me, New C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow(ByVal row As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCf3kiHikakuCFKeisanshoOutputHeaderData = New CZaiCf3kiHikakuCFKeisanshoOutputHeaderData()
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
            attribute2.FixedValue = "C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable"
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
    Partial Public Class C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader = CType(Me.Table,C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKeisanKikanGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKeisanKikanGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'FromKeisanKikanGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKeisanKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKeisanKikanYY() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'FromKeisanKikanYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKeisanKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKeisanKikanMM() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'FromKeisanKikanMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKeisanKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKeisanKikanDD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'FromKeisanKikanDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKeisanKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKeisanKikanYY() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'ToKeisanKikanYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKeisanKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKeisanKikanDD() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'ToKeisanKikanDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendo1() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendo1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'FromJigyoNendo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendo1() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendo1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'ToJigyoNendo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendo2() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendo2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'FromJigyoNendo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendo2() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendo2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'ToJigyoNendo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendo3() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendo3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'FromJigyoNendo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendo3() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendo3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'ToJigyoNendo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeisanKikanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.KeisanKikanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.KeisanKikanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeisanKikanKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.KeisanKikanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'KeisanKikanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.KeisanKikanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromChushakuTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromChushakuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromChushakuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromChushakuTsuki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromChushakuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'FromChushakuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromChushakuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToChushakuTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToChushakuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToChushakuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToChushakuTsuki() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToChushakuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'ToChushakuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToChushakuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanni() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.TanniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.TanniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tanni() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.TanniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'Tanni' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.TanniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKeisanKikanGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKeisanKikanGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'ToKeisanKikanGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKeisanKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKeisanKikanMM() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputHeader' にある列 'ToKeisanKikanMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKeisanKikanGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKeisanKikanGGGNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKeisanKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKeisanKikanYYNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKeisanKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKeisanKikanMMNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKeisanKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKeisanKikanDDNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromKeisanKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKeisanKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKeisanKikanYYNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKeisanKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKeisanKikanDDNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendo1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendo1Null()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendo1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendo1Null()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendo2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendo2Null()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendo2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendo2Null()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendo3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendo3Null()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromJigyoNendo3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendo3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendo3Null()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToJigyoNendo3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeisanKikanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.KeisanKikanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeisanKikanKbnNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.KeisanKikanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromChushakuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromChushakuTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromChushakuTsukiNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.FromChushakuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToChushakuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToChushakuTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToChushakuTsukiNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToChushakuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanniNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.TanniColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanniNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.TanniColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKeisanKikanGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKeisanKikanGGGNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKeisanKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKeisanKikanMMNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputHeader.ToKeisanKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow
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
