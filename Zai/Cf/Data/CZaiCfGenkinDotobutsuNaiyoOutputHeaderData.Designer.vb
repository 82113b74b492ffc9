'------------------------------------------------------------------------------
' Typed DataSet CZaiCfGenkinDotobutsuNaiyoOutputHeaderData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCfGenkinDotobutsuNaiyoOutputHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiCfGenkinDotobutsuNaiyoOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCfGenkinDotobutsuNaiyoOutputHeaderData"
    
    Private tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable
    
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
            If (Not (ds.Tables("C_ZaiCfGenkinDotobutsuNaiyoOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable(ds.Tables("C_ZaiCfGenkinDotobutsuNaiyoOutputHeader")))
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
    Public ReadOnly Property C_ZaiCfGenkinDotobutsuNaiyoOutputHeader() As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable
        Get
            Return Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader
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
        Dim cln As CZaiCfGenkinDotobutsuNaiyoOutputHeaderData = CType(MyBase.Clone,CZaiCfGenkinDotobutsuNaiyoOutputHeaderData)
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
            If (Not (ds.Tables("C_ZaiCfGenkinDotobutsuNaiyoOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable(ds.Tables("C_ZaiCfGenkinDotobutsuNaiyoOutputHeader")))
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
        Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader = CType(MyBase.Tables("C_ZaiCfGenkinDotobutsuNaiyoOutputHeader"),C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader) Is Nothing) Then
                Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiCfGenkinDotobutsuNaiyoOutputHeaderData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader = New C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiCfGenkinDotobutsuNaiyoOutputHeader() As Boolean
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
        Dim ds As CZaiCfGenkinDotobutsuNaiyoOutputHeaderData = New CZaiCfGenkinDotobutsuNaiyoOutputHeaderData()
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
    Public Delegate Sub C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow)
        
        Private columnFromJigyoNendoGGG As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoDD As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoGGG As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoDD As Global.System.Data.DataColumn
        
        Private columnTanni As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiCfGenkinDotobutsuNaiyoOutputHeader"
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
        Public ReadOnly Property FromJigyoNendoGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendoGGG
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
        Public ReadOnly Property ToJigyoNendoGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendoGGG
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
        Public ReadOnly Property TanniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanni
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChanging As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChanged As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowDeleting As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowDeleted As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow(ByVal row As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow(ByVal FromJigyoNendoGGG As String, ByVal FromJigyoNendoYY As Integer, ByVal FromJigyoNendoMM As Integer, ByVal FromJigyoNendoDD As Integer, ByVal ToJigyoNendoGGG As String, ByVal ToJigyoNendoYY As Integer, ByVal ToJigyoNendoMM As Integer, ByVal ToJigyoNendoDD As Integer, ByVal Tanni As String) As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow
            Dim rowC_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow = CType(Me.NewRow,C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow)
            Dim columnValuesArray() As Object = New Object() {FromJigyoNendoGGG, FromJigyoNendoYY, FromJigyoNendoMM, FromJigyoNendoDD, ToJigyoNendoGGG, ToJigyoNendoYY, ToJigyoNendoMM, ToJigyoNendoDD, Tanni}
            rowC_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow)
            Return rowC_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable = CType(MyBase.Clone,C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFromJigyoNendoGGG = MyBase.Columns("FromJigyoNendoGGG")
            Me.columnFromJigyoNendoYY = MyBase.Columns("FromJigyoNendoYY")
            Me.columnFromJigyoNendoMM = MyBase.Columns("FromJigyoNendoMM")
            Me.columnFromJigyoNendoDD = MyBase.Columns("FromJigyoNendoDD")
            Me.columnToJigyoNendoGGG = MyBase.Columns("ToJigyoNendoGGG")
            Me.columnToJigyoNendoYY = MyBase.Columns("ToJigyoNendoYY")
            Me.columnToJigyoNendoMM = MyBase.Columns("ToJigyoNendoMM")
            Me.columnToJigyoNendoDD = MyBase.Columns("ToJigyoNendoDD")
            Me.columnTanni = MyBase.Columns("Tanni")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFromJigyoNendoGGG = New Global.System.Data.DataColumn("FromJigyoNendoGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoGGG)
            Me.columnFromJigyoNendoYY = New Global.System.Data.DataColumn("FromJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoYY)
            Me.columnFromJigyoNendoMM = New Global.System.Data.DataColumn("FromJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoMM)
            Me.columnFromJigyoNendoDD = New Global.System.Data.DataColumn("FromJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendoDD)
            Me.columnToJigyoNendoGGG = New Global.System.Data.DataColumn("ToJigyoNendoGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoGGG)
            Me.columnToJigyoNendoYY = New Global.System.Data.DataColumn("ToJigyoNendoYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoYY)
            Me.columnToJigyoNendoMM = New Global.System.Data.DataColumn("ToJigyoNendoMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoMM)
            Me.columnToJigyoNendoDD = New Global.System.Data.DataColumn("ToJigyoNendoDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendoDD)
            Me.columnTanni = New Global.System.Data.DataColumn("Tanni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanni)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow() As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow
            Return CType(Me.NewRow,C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChanged(Me, New C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChanging(Me, New C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowDeleted(Me, New C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowDeleting(Me, New C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow(ByVal row As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCfGenkinDotobutsuNaiyoOutputHeaderData = New CZaiCfGenkinDotobutsuNaiyoOutputHeaderData()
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
            attribute2.FixedValue = "C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable"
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
    Partial Public Class C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader = CType(Me.Table,C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputHeader' にある列 'FromJigyoNendoGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoYY() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoYY() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputHeader' にある列 'FromJigyoNendoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoMM() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoMM() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputHeader' にある列 'FromJigyoNendoMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoDD() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoDD() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputHeader' にある列 'FromJigyoNendoDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoGGG() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputHeader' にある列 'ToJigyoNendoGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoYY() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoYY() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputHeader' にある列 'ToJigyoNendoYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoMM() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoMM() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputHeader' にある列 'ToJigyoNendoMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoDD() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoDD() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputHeader' にある列 'ToJigyoNendoDD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanni() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.TanniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.TanniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tanni() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.TanniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputHeader' にある列 'Tanni' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.TanniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoGGGNull()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoYYNull()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoMMNull()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoDDNull()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.FromJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoGGGNull()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoYYNull()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoMMNull()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoDDNull()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.ToJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanniNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.TanniColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanniNull()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputHeader.TanniColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow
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
