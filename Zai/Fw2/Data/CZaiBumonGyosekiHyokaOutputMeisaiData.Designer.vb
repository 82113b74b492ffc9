'------------------------------------------------------------------------------
' Typed DataSet CZaiBumonGyosekiHyokaOutputMeisaiData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiBumonGyosekiHyokaOutputMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiBumonGyosekiHyokaOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiBumonGyosekiHyokaOutputMeisaiData"
    
    Private tableC_ZaiBumonGyosekiHyokaOutputMeisai As C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiBumonGyosekiHyokaOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable(ds.Tables("C_ZaiBumonGyosekiHyokaOutputMeisai")))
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
    Public ReadOnly Property C_ZaiBumonGyosekiHyokaOutputMeisai() As C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable
        Get
            Return Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai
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
        Dim cln As CZaiBumonGyosekiHyokaOutputMeisaiData = CType(MyBase.Clone,CZaiBumonGyosekiHyokaOutputMeisaiData)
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
            If (Not (ds.Tables("C_ZaiBumonGyosekiHyokaOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable(ds.Tables("C_ZaiBumonGyosekiHyokaOutputMeisai")))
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
        Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai = CType(MyBase.Tables("C_ZaiBumonGyosekiHyokaOutputMeisai"),C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai) Is Nothing) Then
                Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiBumonGyosekiHyokaOutputMeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai = New C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiBumonGyosekiHyokaOutputMeisai() As Boolean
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
        Dim ds As CZaiBumonGyosekiHyokaOutputMeisaiData = New CZaiBumonGyosekiHyokaOutputMeisaiData()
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
    Public Delegate Sub C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonGyosekiHyokaOutputMeisaiRow)
        
        Private columnGyoRenban As Global.System.Data.DataColumn
        
        Private columnEdaban As Global.System.Data.DataColumn
        
        Private columnKamokuName As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku1 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku1 As Global.System.Data.DataColumn
        
        Private columnKigo1 As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku2 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku2 As Global.System.Data.DataColumn
        
        Private columnKigo2 As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku3 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku3 As Global.System.Data.DataColumn
        
        Private columnKigo3 As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku4 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku4 As Global.System.Data.DataColumn
        
        Private columnKigo4 As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku5 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku5 As Global.System.Data.DataColumn
        
        Private columnKigo5 As Global.System.Data.DataColumn
        
        Private columnTogetsuKingaku6 As Global.System.Data.DataColumn
        
        Private columnRuikeiKingaku6 As Global.System.Data.DataColumn
        
        Private columnKigo6 As Global.System.Data.DataColumn
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiBumonGyosekiHyokaOutputMeisai"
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
        Public ReadOnly Property GyoRenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EdabanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdaban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kigo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKigo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kigo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKigo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kigo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKigo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kigo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKigo4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kigo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKigo5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TogetsuKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTogetsuKingaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RuikeiKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKingaku6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kigo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKigo6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenbanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukisu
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
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonGyosekiHyokaOutputMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiBumonGyosekiHyokaOutputMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonGyosekiHyokaOutputMeisaiRowChanging As C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonGyosekiHyokaOutputMeisaiRowChanged As C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonGyosekiHyokaOutputMeisaiRowDeleting As C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonGyosekiHyokaOutputMeisaiRowDeleted As C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(ByVal row As C_ZaiBumonGyosekiHyokaOutputMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(ByVal GyoRenban As Integer, ByVal Edaban As Integer, ByVal KamokuName As String, ByVal TogetsuKingaku1 As Decimal, ByVal RuikeiKingaku1 As Decimal, ByVal Kigo1 As String, ByVal TogetsuKingaku2 As Decimal, ByVal RuikeiKingaku2 As Decimal, ByVal Kigo2 As String, ByVal TogetsuKingaku3 As Decimal, ByVal RuikeiKingaku3 As Decimal, ByVal Kigo3 As String, ByVal TogetsuKingaku4 As Decimal, ByVal RuikeiKingaku4 As Decimal, ByVal Kigo4 As String, ByVal TogetsuKingaku5 As Decimal, ByVal RuikeiKingaku5 As Decimal, ByVal Kigo5 As String, ByVal TogetsuKingaku6 As Decimal, ByVal RuikeiKingaku6 As Decimal, ByVal Kigo6 As String, ByVal Renban As Integer, ByVal Tsukisu As Integer, ByVal BumonNaibuID As Integer, ByVal JimushoID As String) As C_ZaiBumonGyosekiHyokaOutputMeisaiRow
            Dim rowC_ZaiBumonGyosekiHyokaOutputMeisaiRow As C_ZaiBumonGyosekiHyokaOutputMeisaiRow = CType(Me.NewRow,C_ZaiBumonGyosekiHyokaOutputMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {GyoRenban, Edaban, KamokuName, TogetsuKingaku1, RuikeiKingaku1, Kigo1, TogetsuKingaku2, RuikeiKingaku2, Kigo2, TogetsuKingaku3, RuikeiKingaku3, Kigo3, TogetsuKingaku4, RuikeiKingaku4, Kigo4, TogetsuKingaku5, RuikeiKingaku5, Kigo5, TogetsuKingaku6, RuikeiKingaku6, Kigo6, Renban, Tsukisu, BumonNaibuID, JimushoID}
            rowC_ZaiBumonGyosekiHyokaOutputMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiBumonGyosekiHyokaOutputMeisaiRow)
            Return rowC_ZaiBumonGyosekiHyokaOutputMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable = CType(MyBase.Clone,C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnEdaban = MyBase.Columns("Edaban")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnTogetsuKingaku1 = MyBase.Columns("TogetsuKingaku1")
            Me.columnRuikeiKingaku1 = MyBase.Columns("RuikeiKingaku1")
            Me.columnKigo1 = MyBase.Columns("Kigo1")
            Me.columnTogetsuKingaku2 = MyBase.Columns("TogetsuKingaku2")
            Me.columnRuikeiKingaku2 = MyBase.Columns("RuikeiKingaku2")
            Me.columnKigo2 = MyBase.Columns("Kigo2")
            Me.columnTogetsuKingaku3 = MyBase.Columns("TogetsuKingaku3")
            Me.columnRuikeiKingaku3 = MyBase.Columns("RuikeiKingaku3")
            Me.columnKigo3 = MyBase.Columns("Kigo3")
            Me.columnTogetsuKingaku4 = MyBase.Columns("TogetsuKingaku4")
            Me.columnRuikeiKingaku4 = MyBase.Columns("RuikeiKingaku4")
            Me.columnKigo4 = MyBase.Columns("Kigo4")
            Me.columnTogetsuKingaku5 = MyBase.Columns("TogetsuKingaku5")
            Me.columnRuikeiKingaku5 = MyBase.Columns("RuikeiKingaku5")
            Me.columnKigo5 = MyBase.Columns("Kigo5")
            Me.columnTogetsuKingaku6 = MyBase.Columns("TogetsuKingaku6")
            Me.columnRuikeiKingaku6 = MyBase.Columns("RuikeiKingaku6")
            Me.columnKigo6 = MyBase.Columns("Kigo6")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnJimushoID = MyBase.Columns("JimushoID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGyoRenban = New Global.System.Data.DataColumn("GyoRenban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            Me.columnEdaban = New Global.System.Data.DataColumn("Edaban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdaban)
            Me.columnKamokuName = New Global.System.Data.DataColumn("KamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnTogetsuKingaku1 = New Global.System.Data.DataColumn("TogetsuKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku1)
            Me.columnRuikeiKingaku1 = New Global.System.Data.DataColumn("RuikeiKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku1)
            Me.columnKigo1 = New Global.System.Data.DataColumn("Kigo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKigo1)
            Me.columnTogetsuKingaku2 = New Global.System.Data.DataColumn("TogetsuKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku2)
            Me.columnRuikeiKingaku2 = New Global.System.Data.DataColumn("RuikeiKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku2)
            Me.columnKigo2 = New Global.System.Data.DataColumn("Kigo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKigo2)
            Me.columnTogetsuKingaku3 = New Global.System.Data.DataColumn("TogetsuKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku3)
            Me.columnRuikeiKingaku3 = New Global.System.Data.DataColumn("RuikeiKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku3)
            Me.columnKigo3 = New Global.System.Data.DataColumn("Kigo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKigo3)
            Me.columnTogetsuKingaku4 = New Global.System.Data.DataColumn("TogetsuKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku4)
            Me.columnRuikeiKingaku4 = New Global.System.Data.DataColumn("RuikeiKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku4)
            Me.columnKigo4 = New Global.System.Data.DataColumn("Kigo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKigo4)
            Me.columnTogetsuKingaku5 = New Global.System.Data.DataColumn("TogetsuKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku5)
            Me.columnRuikeiKingaku5 = New Global.System.Data.DataColumn("RuikeiKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku5)
            Me.columnKigo5 = New Global.System.Data.DataColumn("Kigo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKigo5)
            Me.columnTogetsuKingaku6 = New Global.System.Data.DataColumn("TogetsuKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuKingaku6)
            Me.columnRuikeiKingaku6 = New Global.System.Data.DataColumn("RuikeiKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKingaku6)
            Me.columnKigo6 = New Global.System.Data.DataColumn("Kigo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKigo6)
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow() As C_ZaiBumonGyosekiHyokaOutputMeisaiRow
            Return CType(Me.NewRow,C_ZaiBumonGyosekiHyokaOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiBumonGyosekiHyokaOutputMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiBumonGyosekiHyokaOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonGyosekiHyokaOutputMeisaiRowChanged(Me, New C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonGyosekiHyokaOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonGyosekiHyokaOutputMeisaiRowChanging(Me, New C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonGyosekiHyokaOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonGyosekiHyokaOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonGyosekiHyokaOutputMeisaiRowDeleted(Me, New C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonGyosekiHyokaOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonGyosekiHyokaOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonGyosekiHyokaOutputMeisaiRowDeleting(Me, New C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiBumonGyosekiHyokaOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiBumonGyosekiHyokaOutputMeisaiRow(ByVal row As C_ZaiBumonGyosekiHyokaOutputMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiBumonGyosekiHyokaOutputMeisaiData = New CZaiBumonGyosekiHyokaOutputMeisaiData()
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
            attribute2.FixedValue = "C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable"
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
    Partial Public Class C_ZaiBumonGyosekiHyokaOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiBumonGyosekiHyokaOutputMeisai As C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai = CType(Me.Table,C_ZaiBumonGyosekiHyokaOutputMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoRenban() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.GyoRenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoRenban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.GyoRenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'GyoRenban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.GyoRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEdaban() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.EdabanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.EdabanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Edaban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.EdabanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'Edaban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.EdabanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.KamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.KamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'KamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'TogetsuKingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'RuikeiKingaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKigo1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kigo1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'Kigo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'TogetsuKingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'RuikeiKingaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKigo2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kigo2() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'Kigo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'TogetsuKingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'RuikeiKingaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKigo3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kigo3() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'Kigo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'TogetsuKingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'RuikeiKingaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKigo4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kigo4() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'Kigo4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'TogetsuKingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'RuikeiKingaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKigo5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kigo5() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'Kigo5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTogetsuKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TogetsuKingaku6() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'TogetsuKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku6() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'RuikeiKingaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKigo6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kigo6() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'Kigo6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Renban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'Renban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsukisu() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'Tsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.BumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.BumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'BumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.JimushoIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonGyosekiHyokaOutputMeisai' にある列 'JimushoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoRenbanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.GyoRenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoRenbanNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.GyoRenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEdabanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.EdabanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEdabanNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.EdabanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.KamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNameNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.KamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku1Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku1Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKigo1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKigo1Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku2Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku2Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKigo2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKigo2Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku3Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku3Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKigo3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKigo3Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku4Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku4Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKigo4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKigo4Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku5Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku5Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKigo5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKigo5Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTogetsuKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTogetsuKingaku6Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TogetsuKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKingaku6Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RuikeiKingaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKigo6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKigo6Null()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.Kigo6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenbanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenbanNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.RenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TsukisuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukisuNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.TsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.BumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNaibuIDNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.BumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableC_ZaiBumonGyosekiHyokaOutputMeisai.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiBumonGyosekiHyokaOutputMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiBumonGyosekiHyokaOutputMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiBumonGyosekiHyokaOutputMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiBumonGyosekiHyokaOutputMeisaiRow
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
