Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiIgyoShuekiKeikatoMikomiMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiIgyoShuekiKeikatoMikomiMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiIgyoShuekiKeikatoMikomiMeisaiData"
    
    Private tableC_ZaiIgyoShuekiKeikatoMikomiMeisai As C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiIgyoShuekiKeikatoMikomiMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable(ds.Tables("C_ZaiIgyoShuekiKeikatoMikomiMeisai")))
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
    Public ReadOnly Property C_ZaiIgyoShuekiKeikatoMikomiMeisai() As C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable
        Get
            Return Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai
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
        Dim cln As CZaiIgyoShuekiKeikatoMikomiMeisaiData = CType(MyBase.Clone,CZaiIgyoShuekiKeikatoMikomiMeisaiData)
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
            If (Not (ds.Tables("C_ZaiIgyoShuekiKeikatoMikomiMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable(ds.Tables("C_ZaiIgyoShuekiKeikatoMikomiMeisai")))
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
        Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai = CType(MyBase.Tables("C_ZaiIgyoShuekiKeikatoMikomiMeisai"),C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai) Is Nothing) Then
                Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.InitVars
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
        Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai = New C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiIgyoShuekiKeikatoMikomiMeisai() As Boolean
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
        Dim ds As CZaiIgyoShuekiKeikatoMikomiMeisaiData = New CZaiIgyoShuekiKeikatoMikomiMeisaiData()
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
    Public Delegate Sub C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow)
        
        Private columnKomokuNumber As Global.System.Data.DataColumn
        
        Private columnKeikaEra As Global.System.Data.DataColumn
        
        Private columnKeikaNen As Global.System.Data.DataColumn
        
        Private columnKeikaTsuki As Global.System.Data.DataColumn
        
        Private columnKeikaToGetsuKingaku As Global.System.Data.DataColumn
        
        Private columnKeikaZenKingaku As Global.System.Data.DataColumn
        
        Private columnKeikaZenTaihi As Global.System.Data.DataColumn
        
        Private columnKeikaRuiKinaku As Global.System.Data.DataColumn
        
        Private columnKeikaZenRuiKinaku As Global.System.Data.DataColumn
        
        Private columnKeikaZenRuiTaihi As Global.System.Data.DataColumn
        
        Private columnMikomiKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiIgyoShuekiKeikatoMikomiMeisai"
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
        Public ReadOnly Property KomokuNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomokuNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikaEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikaEra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikaNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikaNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikaTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikaTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikaToGetsuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikaToGetsuKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikaZenKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikaZenKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikaZenTaihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikaZenTaihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikaRuiKinakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikaRuiKinaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikaZenRuiKinakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikaZenRuiKinaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeikaZenRuiTaihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeikaZenRuiTaihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MikomiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMikomiKbn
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChanging As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChanged As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowDeleting As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowDeleted As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiIgyoShuekiKeikatoMikomiMeisaiRow(ByVal row As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiIgyoShuekiKeikatoMikomiMeisaiRow( _
                    ByVal KomokuNumber As Integer,  _
                    ByVal KeikaEra As String,  _
                    ByVal KeikaNen As Integer,  _
                    ByVal KeikaTsuki As Integer,  _
                    ByVal KeikaToGetsuKingaku As Decimal,  _
                    ByVal KeikaZenKingaku As Decimal,  _
                    ByVal KeikaZenTaihi As Decimal,  _
                    ByVal KeikaRuiKinaku As Decimal,  _
                    ByVal KeikaZenRuiKinaku As Decimal,  _
                    ByVal KeikaZenRuiTaihi As Decimal,  _
                    ByVal MikomiKbn As String) As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow
            Dim rowC_ZaiIgyoShuekiKeikatoMikomiMeisaiRow As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow = CType(Me.NewRow,C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {KomokuNumber, KeikaEra, KeikaNen, KeikaTsuki, KeikaToGetsuKingaku, KeikaZenKingaku, KeikaZenTaihi, KeikaRuiKinaku, KeikaZenRuiKinaku, KeikaZenRuiTaihi, MikomiKbn}
            rowC_ZaiIgyoShuekiKeikatoMikomiMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiIgyoShuekiKeikatoMikomiMeisaiRow)
            Return rowC_ZaiIgyoShuekiKeikatoMikomiMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable = CType(MyBase.Clone,C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKomokuNumber = MyBase.Columns("KomokuNumber")
            Me.columnKeikaEra = MyBase.Columns("KeikaEra")
            Me.columnKeikaNen = MyBase.Columns("KeikaNen")
            Me.columnKeikaTsuki = MyBase.Columns("KeikaTsuki")
            Me.columnKeikaToGetsuKingaku = MyBase.Columns("KeikaToGetsuKingaku")
            Me.columnKeikaZenKingaku = MyBase.Columns("KeikaZenKingaku")
            Me.columnKeikaZenTaihi = MyBase.Columns("KeikaZenTaihi")
            Me.columnKeikaRuiKinaku = MyBase.Columns("KeikaRuiKinaku")
            Me.columnKeikaZenRuiKinaku = MyBase.Columns("KeikaZenRuiKinaku")
            Me.columnKeikaZenRuiTaihi = MyBase.Columns("KeikaZenRuiTaihi")
            Me.columnMikomiKbn = MyBase.Columns("MikomiKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKomokuNumber = New Global.System.Data.DataColumn("KomokuNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomokuNumber)
            Me.columnKeikaEra = New Global.System.Data.DataColumn("KeikaEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikaEra)
            Me.columnKeikaNen = New Global.System.Data.DataColumn("KeikaNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikaNen)
            Me.columnKeikaTsuki = New Global.System.Data.DataColumn("KeikaTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikaTsuki)
            Me.columnKeikaToGetsuKingaku = New Global.System.Data.DataColumn("KeikaToGetsuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikaToGetsuKingaku)
            Me.columnKeikaZenKingaku = New Global.System.Data.DataColumn("KeikaZenKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikaZenKingaku)
            Me.columnKeikaZenTaihi = New Global.System.Data.DataColumn("KeikaZenTaihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikaZenTaihi)
            Me.columnKeikaRuiKinaku = New Global.System.Data.DataColumn("KeikaRuiKinaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikaRuiKinaku)
            Me.columnKeikaZenRuiKinaku = New Global.System.Data.DataColumn("KeikaZenRuiKinaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikaZenRuiKinaku)
            Me.columnKeikaZenRuiTaihi = New Global.System.Data.DataColumn("KeikaZenRuiTaihi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeikaZenRuiTaihi)
            Me.columnMikomiKbn = New Global.System.Data.DataColumn("MikomiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMikomiKbn)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiIgyoShuekiKeikatoMikomiMeisaiRow() As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow
            Return CType(Me.NewRow,C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChanged(Me, New C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEvent(CType(e.Row,C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChanging(Me, New C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEvent(CType(e.Row,C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowDeleted(Me, New C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEvent(CType(e.Row,C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowDeleting(Me, New C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEvent(CType(e.Row,C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiIgyoShuekiKeikatoMikomiMeisaiRow(ByVal row As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiIgyoShuekiKeikatoMikomiMeisaiData = New CZaiIgyoShuekiKeikatoMikomiMeisaiData()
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
            attribute2.FixedValue = "C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable"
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
    Partial Public Class C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiIgyoShuekiKeikatoMikomiMeisai As C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai = CType(Me.Table,C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomokuNumber() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KomokuNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KomokuNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomokuNumber() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KomokuNumberColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'KomokuNumber' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KomokuNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikaEra() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeikaEra() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaEraColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'KeikaEra' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikaNen() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeikaNen() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaNenColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'KeikaNen' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikaTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeikaTsuki() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaTsukiColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'KeikaTsuki' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikaToGetsuKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaToGetsuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaToGetsuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeikaToGetsuKingaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaToGetsuKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'KeikaToGetsuKingaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaToGetsuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikaZenKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeikaZenKingaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'KeikaZenKingaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikaZenTaihi() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenTaihiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenTaihiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeikaZenTaihi() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenTaihiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'KeikaZenTaihi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenTaihiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikaRuiKinaku() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaRuiKinakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaRuiKinakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeikaRuiKinaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaRuiKinakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'KeikaRuiKinaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaRuiKinakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikaZenRuiKinaku() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiKinakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiKinakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeikaZenRuiKinaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiKinakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'KeikaZenRuiKinaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiKinakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeikaZenRuiTaihi() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiTaihiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiTaihiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeikaZenRuiTaihi() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiTaihiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'KeikaZenRuiTaihi' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiTaihiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMikomiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.MikomiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.MikomiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MikomiKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.MikomiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiIgyoShuekiKeikatoMikomiMeisai' にある列 'MikomiKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.MikomiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomokuNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KomokuNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomokuNumberNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KomokuNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikaEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaEraColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikaEraNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikaNenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikaNenNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikaTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikaTsukiNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikaToGetsuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaToGetsuKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikaToGetsuKingakuNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaToGetsuKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikaZenKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikaZenKingakuNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikaZenTaihiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenTaihiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikaZenTaihiNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenTaihiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikaRuiKinakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaRuiKinakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikaRuiKinakuNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaRuiKinakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikaZenRuiKinakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiKinakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikaZenRuiKinakuNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiKinakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeikaZenRuiTaihiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiTaihiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeikaZenRuiTaihiNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.KeikaZenRuiTaihiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMikomiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.MikomiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMikomiKbnNull()
            Me(Me.tableC_ZaiIgyoShuekiKeikatoMikomiMeisai.MikomiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiIgyoShuekiKeikatoMikomiMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow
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
