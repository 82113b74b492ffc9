'------------------------------------------------------------------------------
' Typed DataSet CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData"
    
    Private tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable(ds.Tables("C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai")))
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
    Public ReadOnly Property C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai() As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable
        Get
            Return Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai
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
        Dim cln As CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData = CType(MyBase.Clone,CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData)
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
            If (Not (ds.Tables("C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable(ds.Tables("C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai")))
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
        Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai = CType(MyBase.Tables("C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai"),C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai) Is Nothing) Then
                Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai = New C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai() As Boolean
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
        Dim ds As CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData = New CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData()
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
    Public Delegate Sub C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow)
        
        Private columnKishuZandaka1 As Global.System.Data.DataColumn
        
        Private columnKishuZandaka2 As Global.System.Data.DataColumn
        
        Private columnKishuZandaka3 As Global.System.Data.DataColumn
        
        Private columnKishuZandaka4 As Global.System.Data.DataColumn
        
        Private columnKishuZandaka5 As Global.System.Data.DataColumn
        
        Private columnKimatsuZandaka1 As Global.System.Data.DataColumn
        
        Private columnKimatsuZandaka2 As Global.System.Data.DataColumn
        
        Private columnKimatsuZandaka3 As Global.System.Data.DataColumn
        
        Private columnKimatsuZandaka4 As Global.System.Data.DataColumn
        
        Private columnKimatsuZandaka5 As Global.System.Data.DataColumn
        
        Private columnDataTitle1 As Global.System.Data.DataColumn
        
        Private columnDataTitle2 As Global.System.Data.DataColumn
        
        Private columnDataTitle3 As Global.System.Data.DataColumn
        
        Private columnDataTitle41 As Global.System.Data.DataColumn
        
        Private columnDataTitle42 As Global.System.Data.DataColumn
        
        Private columnDataTitle51 As Global.System.Data.DataColumn
        
        Private columnDataTitle52 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai"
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
        Public ReadOnly Property KishuZandaka1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuZandaka1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KishuZandaka2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuZandaka2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KishuZandaka3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuZandaka3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KishuZandaka4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuZandaka4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KishuZandaka5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuZandaka5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuZandaka1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuZandaka1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuZandaka2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuZandaka2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuZandaka3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuZandaka3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuZandaka4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuZandaka4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuZandaka5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuZandaka5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTitle1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTitle1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTitle2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTitle2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTitle3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTitle3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTitle41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTitle41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTitle42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTitle42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTitle51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTitle51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataTitle52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTitle52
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChanging As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChanged As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowDeleting As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowDeleted As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow(ByVal row As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow(ByVal KishuZandaka1 As Decimal, ByVal KishuZandaka2 As Decimal, ByVal KishuZandaka3 As Decimal, ByVal KishuZandaka4 As Decimal, ByVal KishuZandaka5 As Decimal, ByVal KimatsuZandaka1 As Decimal, ByVal KimatsuZandaka2 As Decimal, ByVal KimatsuZandaka3 As Decimal, ByVal KimatsuZandaka4 As Decimal, ByVal KimatsuZandaka5 As Decimal, ByVal DataTitle1 As String, ByVal DataTitle2 As String, ByVal DataTitle3 As String, ByVal DataTitle41 As String, ByVal DataTitle42 As String, ByVal DataTitle51 As String, ByVal DataTitle52 As String) As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow
            Dim rowC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow = CType(Me.NewRow,C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {KishuZandaka1, KishuZandaka2, KishuZandaka3, KishuZandaka4, KishuZandaka5, KimatsuZandaka1, KimatsuZandaka2, KimatsuZandaka3, KimatsuZandaka4, KimatsuZandaka5, DataTitle1, DataTitle2, DataTitle3, DataTitle41, DataTitle42, DataTitle51, DataTitle52}
            rowC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow)
            Return rowC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable = CType(MyBase.Clone,C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKishuZandaka1 = MyBase.Columns("KishuZandaka1")
            Me.columnKishuZandaka2 = MyBase.Columns("KishuZandaka2")
            Me.columnKishuZandaka3 = MyBase.Columns("KishuZandaka3")
            Me.columnKishuZandaka4 = MyBase.Columns("KishuZandaka4")
            Me.columnKishuZandaka5 = MyBase.Columns("KishuZandaka5")
            Me.columnKimatsuZandaka1 = MyBase.Columns("KimatsuZandaka1")
            Me.columnKimatsuZandaka2 = MyBase.Columns("KimatsuZandaka2")
            Me.columnKimatsuZandaka3 = MyBase.Columns("KimatsuZandaka3")
            Me.columnKimatsuZandaka4 = MyBase.Columns("KimatsuZandaka4")
            Me.columnKimatsuZandaka5 = MyBase.Columns("KimatsuZandaka5")
            Me.columnDataTitle1 = MyBase.Columns("DataTitle1")
            Me.columnDataTitle2 = MyBase.Columns("DataTitle2")
            Me.columnDataTitle3 = MyBase.Columns("DataTitle3")
            Me.columnDataTitle41 = MyBase.Columns("DataTitle41")
            Me.columnDataTitle42 = MyBase.Columns("DataTitle42")
            Me.columnDataTitle51 = MyBase.Columns("DataTitle51")
            Me.columnDataTitle52 = MyBase.Columns("DataTitle52")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKishuZandaka1 = New Global.System.Data.DataColumn("KishuZandaka1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuZandaka1)
            Me.columnKishuZandaka2 = New Global.System.Data.DataColumn("KishuZandaka2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuZandaka2)
            Me.columnKishuZandaka3 = New Global.System.Data.DataColumn("KishuZandaka3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuZandaka3)
            Me.columnKishuZandaka4 = New Global.System.Data.DataColumn("KishuZandaka4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuZandaka4)
            Me.columnKishuZandaka5 = New Global.System.Data.DataColumn("KishuZandaka5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuZandaka5)
            Me.columnKimatsuZandaka1 = New Global.System.Data.DataColumn("KimatsuZandaka1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuZandaka1)
            Me.columnKimatsuZandaka2 = New Global.System.Data.DataColumn("KimatsuZandaka2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuZandaka2)
            Me.columnKimatsuZandaka3 = New Global.System.Data.DataColumn("KimatsuZandaka3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuZandaka3)
            Me.columnKimatsuZandaka4 = New Global.System.Data.DataColumn("KimatsuZandaka4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuZandaka4)
            Me.columnKimatsuZandaka5 = New Global.System.Data.DataColumn("KimatsuZandaka5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuZandaka5)
            Me.columnDataTitle1 = New Global.System.Data.DataColumn("DataTitle1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTitle1)
            Me.columnDataTitle2 = New Global.System.Data.DataColumn("DataTitle2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTitle2)
            Me.columnDataTitle3 = New Global.System.Data.DataColumn("DataTitle3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTitle3)
            Me.columnDataTitle41 = New Global.System.Data.DataColumn("DataTitle41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTitle41)
            Me.columnDataTitle42 = New Global.System.Data.DataColumn("DataTitle42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTitle42)
            Me.columnDataTitle51 = New Global.System.Data.DataColumn("DataTitle51", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTitle51)
            Me.columnDataTitle52 = New Global.System.Data.DataColumn("DataTitle52", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTitle52)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow() As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow
            Return CType(Me.NewRow,C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChanged(Me, New C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChanging(Me, New C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowDeleted(Me, New C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowDeleting(Me, New C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow(ByVal row As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData = New CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData()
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
            attribute2.FixedValue = "C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable"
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
    Partial Public Class C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai = CType(Me.Table,C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKishuZandaka1() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KishuZandaka1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'KishuZandaka1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKishuZandaka2() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KishuZandaka2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'KishuZandaka2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKishuZandaka3() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KishuZandaka3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'KishuZandaka3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKishuZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KishuZandaka4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'KishuZandaka4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKishuZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KishuZandaka5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'KishuZandaka5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuZandaka1() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuZandaka1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'KimatsuZandaka1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuZandaka2() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuZandaka2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'KimatsuZandaka2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuZandaka3() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuZandaka3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'KimatsuZandaka3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuZandaka4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'KimatsuZandaka4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuZandaka5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'KimatsuZandaka5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDataTitle1() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DataTitle1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'DataTitle1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDataTitle2() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DataTitle2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'DataTitle2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDataTitle3() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DataTitle3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'DataTitle3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDataTitle41() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle41Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle41Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DataTitle41() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle41Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'DataTitle41' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle41Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDataTitle42() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle42Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle42Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DataTitle42() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle42Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'DataTitle42' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle42Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDataTitle51() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle51Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle51Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DataTitle51() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle51Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'DataTitle51' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle51Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDataTitle52() As Object
            Get
                Return Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle52Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle52Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DataTitle52() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle52Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai' にある列 'DataTitle52' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle52Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKishuZandaka1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKishuZandaka1Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKishuZandaka2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKishuZandaka2Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKishuZandaka3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKishuZandaka3Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKishuZandaka4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKishuZandaka4Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKishuZandaka5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKishuZandaka5Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KishuZandaka5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuZandaka1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuZandaka1Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuZandaka2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuZandaka2Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuZandaka3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuZandaka3Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuZandaka4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuZandaka4Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuZandaka5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuZandaka5Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.KimatsuZandaka5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataTitle1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataTitle1Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataTitle2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataTitle2Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataTitle3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataTitle3Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataTitle41Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle41Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataTitle41Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle41Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataTitle42Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle42Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataTitle42Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle42Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataTitle51Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle51Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataTitle51Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle51Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataTitle52Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle52Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataTitle52Null()
            Me(Me.tableC_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.DataTitle52Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow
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
