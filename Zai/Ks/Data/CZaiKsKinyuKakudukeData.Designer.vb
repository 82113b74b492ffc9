Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiKsKinyuKakudukeData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiKsKinyuKakudukeData
    Inherits Global.System.Data.DataSet
    
    Private tableC_ZaiKsKinyuKakuduke As C_ZaiKsKinyuKakudukeDataTable
    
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
            If (Not (ds.Tables("C_ZaiKsKinyuKakuduke")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKsKinyuKakudukeDataTable(ds.Tables("C_ZaiKsKinyuKakuduke")))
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
    Public ReadOnly Property C_ZaiKsKinyuKakuduke() As C_ZaiKsKinyuKakudukeDataTable
        Get
            Return Me.tableC_ZaiKsKinyuKakuduke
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
        Dim cln As CZaiKsKinyuKakudukeData = CType(MyBase.Clone,CZaiKsKinyuKakudukeData)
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
            If (Not (ds.Tables("C_ZaiKsKinyuKakuduke")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKsKinyuKakudukeDataTable(ds.Tables("C_ZaiKsKinyuKakuduke")))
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
        Me.tableC_ZaiKsKinyuKakuduke = CType(MyBase.Tables("C_ZaiKsKinyuKakuduke"),C_ZaiKsKinyuKakudukeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiKsKinyuKakuduke) Is Nothing) Then
                Me.tableC_ZaiKsKinyuKakuduke.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = Global.Jalnorex.Ixvorio.Zai.Ks.Data.CZaiKsKinyuKakudukeData.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiKsKinyuKakuduke = New C_ZaiKsKinyuKakudukeDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiKsKinyuKakuduke)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiKsKinyuKakuduke() As Boolean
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
        Dim ds As CZaiKsKinyuKakudukeData = New CZaiKsKinyuKakudukeData()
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
    Public Delegate Sub C_ZaiKsKinyuKakudukeRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKsKinyuKakudukeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiKsKinyuKakudukeDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKsKinyuKakudukeRow)
        
        Private columnJikoShihon As Global.System.Data.DataColumn
        
        Private columnSoShihon As Global.System.Data.DataColumn
        
        Private columnGessho As Global.System.Data.DataColumn
        
        Private columnEigyoRieki As Global.System.Data.DataColumn
        
        Private columnUketoriRisoku As Global.System.Data.DataColumn
        
        Private columnShiharaiRisoku As Global.System.Data.DataColumn
        
        Private columnKinyuYoryoku As Global.System.Data.DataColumn
        
        Private columnShikinChotatsuYoryoku As Global.System.Data.DataColumn
        
        Private columnNenSho As Global.System.Data.DataColumn
        
        Private columnKikanShuekiIssakuHanki As Global.System.Data.DataColumn
        
        Private columnKikanShuekiChokkinHanki As Global.System.Data.DataColumn
        
        Private columnKikanRiekigaku As Global.System.Data.DataColumn
        
        Private columnKeijoRieki As Global.System.Data.DataColumn
        
        Private columnUriagedaka As Global.System.Data.DataColumn
        
        Private columnTokiUriagedaka As Global.System.Data.DataColumn
        
        Private columnZenkiUriagedaka As Global.System.Data.DataColumn
        
        Private columnKariire As Global.System.Data.DataColumn
        
        Private columnGenkashokyaku As Global.System.Data.DataColumn
        
        Private columnGenkinYokin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiKsKinyuKakuduke"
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
        Public ReadOnly Property JikoShihonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJikoShihon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoShihonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoShihon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GesshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGessho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EigyoRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEigyoRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UketoriRisokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUketoriRisoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiRisokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiRisoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinyuYoryokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinyuYoryoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinChotatsuYoryokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinChotatsuYoryoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NenShoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNenSho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KikanShuekiIssakuHankiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikanShuekiIssakuHanki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KikanShuekiChokkinHankiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikanShuekiChokkinHanki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KikanRiekigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKikanRiekigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeijoRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeijoRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriagedaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiUriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiUriagedaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiUriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiUriagedaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenkashokyakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenkashokyaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenkinYokinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenkinYokin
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKsKinyuKakudukeRow
            Get
                Return CType(Me.Rows(index),C_ZaiKsKinyuKakudukeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKsKinyuKakudukeRowChanging As C_ZaiKsKinyuKakudukeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKsKinyuKakudukeRowChanged As C_ZaiKsKinyuKakudukeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKsKinyuKakudukeRowDeleting As C_ZaiKsKinyuKakudukeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKsKinyuKakudukeRowDeleted As C_ZaiKsKinyuKakudukeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKsKinyuKakudukeRow(ByVal row As C_ZaiKsKinyuKakudukeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKsKinyuKakudukeRow( _
                    ByVal JikoShihon As Decimal,  _
                    ByVal SoShihon As Decimal,  _
                    ByVal Gessho As Decimal,  _
                    ByVal EigyoRieki As Decimal,  _
                    ByVal UketoriRisoku As Decimal,  _
                    ByVal ShiharaiRisoku As Decimal,  _
                    ByVal KinyuYoryoku As Decimal,  _
                    ByVal ShikinChotatsuYoryoku As Decimal,  _
                    ByVal NenSho As Decimal,  _
                    ByVal KikanShuekiIssakuHanki As Decimal,  _
                    ByVal KikanShuekiChokkinHanki As Decimal,  _
                    ByVal KikanRiekigaku As Decimal,  _
                    ByVal KeijoRieki As Decimal,  _
                    ByVal Uriagedaka As Decimal,  _
                    ByVal TokiUriagedaka As Decimal,  _
                    ByVal ZenkiUriagedaka As Decimal,  _
                    ByVal Kariire As Decimal,  _
                    ByVal Genkashokyaku As Decimal) As C_ZaiKsKinyuKakudukeRow
            Dim rowC_ZaiKsKinyuKakudukeRow As C_ZaiKsKinyuKakudukeRow = CType(Me.NewRow,C_ZaiKsKinyuKakudukeRow)
            Dim columnValuesArray() As Object = New Object() {JikoShihon, SoShihon, Gessho, EigyoRieki, UketoriRisoku, ShiharaiRisoku, KinyuYoryoku, ShikinChotatsuYoryoku, NenSho, KikanShuekiIssakuHanki, KikanShuekiChokkinHanki, KikanRiekigaku, KeijoRieki, Uriagedaka, TokiUriagedaka, ZenkiUriagedaka, Kariire, Genkashokyaku}
            rowC_ZaiKsKinyuKakudukeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKsKinyuKakudukeRow)
            Return rowC_ZaiKsKinyuKakudukeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiKsKinyuKakudukeDataTable = CType(MyBase.Clone,C_ZaiKsKinyuKakudukeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKsKinyuKakudukeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJikoShihon = MyBase.Columns("JikoShihon")
            Me.columnSoShihon = MyBase.Columns("SoShihon")
            Me.columnGessho = MyBase.Columns("Gessho")
            Me.columnEigyoRieki = MyBase.Columns("EigyoRieki")
            Me.columnUketoriRisoku = MyBase.Columns("UketoriRisoku")
            Me.columnShiharaiRisoku = MyBase.Columns("ShiharaiRisoku")
            Me.columnKinyuYoryoku = MyBase.Columns("KinyuYoryoku")
            Me.columnShikinChotatsuYoryoku = MyBase.Columns("ShikinChotatsuYoryoku")
            Me.columnNenSho = MyBase.Columns("NenSho")
            Me.columnKikanShuekiIssakuHanki = MyBase.Columns("KikanShuekiIssakuHanki")
            Me.columnKikanShuekiChokkinHanki = MyBase.Columns("KikanShuekiChokkinHanki")
            Me.columnKikanRiekigaku = MyBase.Columns("KikanRiekigaku")
            Me.columnKeijoRieki = MyBase.Columns("KeijoRieki")
            Me.columnUriagedaka = MyBase.Columns("Uriagedaka")
            Me.columnTokiUriagedaka = MyBase.Columns("TokiUriagedaka")
            Me.columnZenkiUriagedaka = MyBase.Columns("ZenkiUriagedaka")
            Me.columnKariire = MyBase.Columns("Kariire")
            Me.columnGenkashokyaku = MyBase.Columns("Genkashokyaku")
            Me.columnGenkinYokin = MyBase.Columns("GenkinYokin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJikoShihon = New Global.System.Data.DataColumn("JikoShihon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJikoShihon)
            Me.columnSoShihon = New Global.System.Data.DataColumn("SoShihon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoShihon)
            Me.columnGessho = New Global.System.Data.DataColumn("Gessho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGessho)
            Me.columnEigyoRieki = New Global.System.Data.DataColumn("EigyoRieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEigyoRieki)
            Me.columnUketoriRisoku = New Global.System.Data.DataColumn("UketoriRisoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUketoriRisoku)
            Me.columnShiharaiRisoku = New Global.System.Data.DataColumn("ShiharaiRisoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiRisoku)
            Me.columnKinyuYoryoku = New Global.System.Data.DataColumn("KinyuYoryoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinyuYoryoku)
            Me.columnShikinChotatsuYoryoku = New Global.System.Data.DataColumn("ShikinChotatsuYoryoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinChotatsuYoryoku)
            Me.columnNenSho = New Global.System.Data.DataColumn("NenSho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenSho)
            Me.columnKikanShuekiIssakuHanki = New Global.System.Data.DataColumn("KikanShuekiIssakuHanki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikanShuekiIssakuHanki)
            Me.columnKikanShuekiChokkinHanki = New Global.System.Data.DataColumn("KikanShuekiChokkinHanki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikanShuekiChokkinHanki)
            Me.columnKikanRiekigaku = New Global.System.Data.DataColumn("KikanRiekigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKikanRiekigaku)
            Me.columnKeijoRieki = New Global.System.Data.DataColumn("KeijoRieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeijoRieki)
            Me.columnUriagedaka = New Global.System.Data.DataColumn("Uriagedaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriagedaka)
            Me.columnTokiUriagedaka = New Global.System.Data.DataColumn("TokiUriagedaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiUriagedaka)
            Me.columnZenkiUriagedaka = New Global.System.Data.DataColumn("ZenkiUriagedaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiUriagedaka)
            Me.columnKariire = New Global.System.Data.DataColumn("Kariire", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariire)
            Me.columnGenkashokyaku = New Global.System.Data.DataColumn("Genkashokyaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenkashokyaku)
            Me.columnGenkinYokin = New Global.System.Data.DataColumn("GenkinYokin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenkinYokin)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiKsKinyuKakudukeRow() As C_ZaiKsKinyuKakudukeRow
            Return CType(Me.NewRow,C_ZaiKsKinyuKakudukeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiKsKinyuKakudukeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiKsKinyuKakudukeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiKsKinyuKakudukeRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKsKinyuKakudukeRowChanged(Me, New C_ZaiKsKinyuKakudukeRowChangeEvent(CType(e.Row,C_ZaiKsKinyuKakudukeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiKsKinyuKakudukeRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKsKinyuKakudukeRowChanging(Me, New C_ZaiKsKinyuKakudukeRowChangeEvent(CType(e.Row,C_ZaiKsKinyuKakudukeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiKsKinyuKakudukeRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKsKinyuKakudukeRowDeleted(Me, New C_ZaiKsKinyuKakudukeRowChangeEvent(CType(e.Row,C_ZaiKsKinyuKakudukeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiKsKinyuKakudukeRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKsKinyuKakudukeRowDeleting(Me, New C_ZaiKsKinyuKakudukeRowChangeEvent(CType(e.Row,C_ZaiKsKinyuKakudukeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiKsKinyuKakudukeRow(ByVal row As C_ZaiKsKinyuKakudukeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiKsKinyuKakudukeData = New CZaiKsKinyuKakudukeData()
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
            attribute2.FixedValue = "C_ZaiKsKinyuKakudukeDataTable"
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
    Partial Public Class C_ZaiKsKinyuKakudukeRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiKsKinyuKakuduke As C_ZaiKsKinyuKakudukeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKsKinyuKakuduke = CType(Me.Table,C_ZaiKsKinyuKakudukeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJikoShihon() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.JikoShihonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.JikoShihonColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JikoShihon() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.JikoShihonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'JikoShihon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.JikoShihonColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSoShihon() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.SoShihonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.SoShihonColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SoShihon() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.SoShihonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'SoShihon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.SoShihonColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGessho() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.GesshoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.GesshoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Gessho() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.GesshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'Gessho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.GesshoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEigyoRieki() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.EigyoRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.EigyoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EigyoRieki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.EigyoRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'EigyoRieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.EigyoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUketoriRisoku() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.UketoriRisokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.UketoriRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UketoriRisoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.UketoriRisokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'UketoriRisoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.UketoriRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiRisoku() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.ShiharaiRisokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.ShiharaiRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiRisoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.ShiharaiRisokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'ShiharaiRisoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.ShiharaiRisokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKinyuYoryoku() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.KinyuYoryokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KinyuYoryokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KinyuYoryoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.KinyuYoryokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'KinyuYoryoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KinyuYoryokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinChotatsuYoryoku() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.ShikinChotatsuYoryokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.ShikinChotatsuYoryokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinChotatsuYoryoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.ShikinChotatsuYoryokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'ShikinChotatsuYoryoku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.ShikinChotatsuYoryokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNenSho() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.NenShoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.NenShoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NenSho() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.NenShoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'NenSho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.NenShoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanShuekiIssakuHanki() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiIssakuHankiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiIssakuHankiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KikanShuekiIssakuHanki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiIssakuHankiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'KikanShuekiIssakuHanki' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiIssakuHankiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanShuekiChokkinHanki() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiChokkinHankiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiChokkinHankiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KikanShuekiChokkinHanki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiChokkinHankiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'KikanShuekiChokkinHanki' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiChokkinHankiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKikanRiekigaku() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.KikanRiekigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KikanRiekigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KikanRiekigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.KikanRiekigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'KikanRiekigaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KikanRiekigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeijoRieki() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.KeijoRiekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KeijoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeijoRieki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.KeijoRiekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'KeijoRieki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KeijoRiekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriagedaka() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.UriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.UriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriagedaka() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.UriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'Uriagedaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.UriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiUriagedaka() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.TokiUriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.TokiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiUriagedaka() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.TokiUriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'TokiUriagedaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.TokiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiUriagedaka() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.ZenkiUriagedakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.ZenkiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiUriagedaka() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.ZenkiUriagedakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'ZenkiUriagedaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.ZenkiUriagedakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariire() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.KariireColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KariireColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kariire() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.KariireColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'Kariire' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.KariireColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkashokyaku() As Object
            Get
                Return Me(Me.tableC_ZaiKsKinyuKakuduke.GenkashokyakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.GenkashokyakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Genkashokyaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.GenkashokyakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'Genkashokyaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.GenkashokyakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinYokin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKsKinyuKakuduke.GenkinYokinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKsKinyuKakuduke' にある列 'GenkinYokin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKsKinyuKakuduke.GenkinYokinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJikoShihonNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.JikoShihonColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJikoShihonNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.JikoShihonColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoShihonNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.SoShihonColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoShihonNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.SoShihonColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGesshoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.GesshoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGesshoNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.GesshoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEigyoRiekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.EigyoRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEigyoRiekiNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.EigyoRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUketoriRisokuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.UketoriRisokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUketoriRisokuNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.UketoriRisokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiRisokuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.ShiharaiRisokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiRisokuNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.ShiharaiRisokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKinyuYoryokuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.KinyuYoryokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKinyuYoryokuNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.KinyuYoryokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinChotatsuYoryokuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.ShikinChotatsuYoryokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinChotatsuYoryokuNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.ShikinChotatsuYoryokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNenShoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.NenShoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNenShoNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.NenShoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanShuekiIssakuHankiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiIssakuHankiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanShuekiIssakuHankiNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiIssakuHankiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanShuekiChokkinHankiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiChokkinHankiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanShuekiChokkinHankiNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.KikanShuekiChokkinHankiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKikanRiekigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.KikanRiekigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKikanRiekigakuNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.KikanRiekigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeijoRiekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.KeijoRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeijoRiekiNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.KeijoRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.UriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriagedakaNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.UriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.TokiUriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiUriagedakaNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.TokiUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.ZenkiUriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiUriagedakaNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.ZenkiUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariireNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.KariireColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariireNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.KariireColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGenkashokyakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKsKinyuKakuduke.GenkashokyakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGenkashokyakuNull()
            Me(Me.tableC_ZaiKsKinyuKakuduke.GenkashokyakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiKsKinyuKakudukeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiKsKinyuKakudukeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiKsKinyuKakudukeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiKsKinyuKakudukeRow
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
