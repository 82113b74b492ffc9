'------------------------------------------------------------------------------
' Typed DataSet CZaiNikiHikakuShisanOutputHeaderData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiNikiHikakuShisanOutputHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiNikiHikakuShisanOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiNikiHikakuShisanOutputHeaderData"
    
    Private tableC_ZaiNikiHikakuShisanOutputHeader As C_ZaiNikiHikakuShisanOutputHeaderDataTable
    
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
            If (Not (ds.Tables("C_ZaiNikiHikakuShisanOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiNikiHikakuShisanOutputHeaderDataTable(ds.Tables("C_ZaiNikiHikakuShisanOutputHeader")))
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
    Public ReadOnly Property C_ZaiNikiHikakuShisanOutputHeader() As C_ZaiNikiHikakuShisanOutputHeaderDataTable
        Get
            Return Me.tableC_ZaiNikiHikakuShisanOutputHeader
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
        Dim cln As CZaiNikiHikakuShisanOutputHeaderData = CType(MyBase.Clone,CZaiNikiHikakuShisanOutputHeaderData)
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
            If (Not (ds.Tables("C_ZaiNikiHikakuShisanOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiNikiHikakuShisanOutputHeaderDataTable(ds.Tables("C_ZaiNikiHikakuShisanOutputHeader")))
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
        Me.tableC_ZaiNikiHikakuShisanOutputHeader = CType(MyBase.Tables("C_ZaiNikiHikakuShisanOutputHeader"),C_ZaiNikiHikakuShisanOutputHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiNikiHikakuShisanOutputHeader) Is Nothing) Then
                Me.tableC_ZaiNikiHikakuShisanOutputHeader.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiNikiHikakuShisanOutputHeaderData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiNikiHikakuShisanOutputHeader = New C_ZaiNikiHikakuShisanOutputHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiNikiHikakuShisanOutputHeader)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiNikiHikakuShisanOutputHeader() As Boolean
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
        Dim ds As CZaiNikiHikakuShisanOutputHeaderData = New CZaiNikiHikakuShisanOutputHeaderData()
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
    Public Delegate Sub C_ZaiNikiHikakuShisanOutputHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiNikiHikakuShisanOutputHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiNikiHikakuShisanOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiNikiHikakuShisanOutputHeaderRow)
        
        Private columnRuikeiKikan As Global.System.Data.DataColumn
        
        Private columnKomonsakiName As Global.System.Data.DataColumn
        
        Private columnKomonsakiID As Global.System.Data.DataColumn
        
        Private columnChohyoFukudai As Global.System.Data.DataColumn
        
        Private columnShukeiNendoJiGengo As Global.System.Data.DataColumn
        
        Private columnShukeiNendoJiYear As Global.System.Data.DataColumn
        
        Private columnShukeiNendoJiMonth As Global.System.Data.DataColumn
        
        Private columnShukeiNendoJiDay As Global.System.Data.DataColumn
        
        Private columnShukeiNendoItaruGengo As Global.System.Data.DataColumn
        
        Private columnShukeiNendoItaruMonth As Global.System.Data.DataColumn
        
        Private columnShukeiNendoItaruDay As Global.System.Data.DataColumn
        
        Private columnShutsuryokuGengo As Global.System.Data.DataColumn
        
        Private columnShutsuryokuYear As Global.System.Data.DataColumn
        
        Private columnShutsuryokuTsuki As Global.System.Data.DataColumn
        
        Private columnShutsuryokuTsukime As Global.System.Data.DataColumn
        
        Private columnKingakuTanni As Global.System.Data.DataColumn
        
        Private columnTitleDoKingaku As Global.System.Data.DataColumn
        
        Private columnKaikeiJimushoName As Global.System.Data.DataColumn
        
        Private columnShukeiNendoItaruYear As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiNikiHikakuShisanOutputHeader"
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
        Public ReadOnly Property RuikeiKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuikeiKikan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChohyoFukudaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoFukudai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukeiNendoJiGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeiNendoJiGengo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukeiNendoJiYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeiNendoJiYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukeiNendoJiMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeiNendoJiMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukeiNendoJiDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeiNendoJiDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukeiNendoItaruGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeiNendoItaruGengo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukeiNendoItaruMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeiNendoItaruMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukeiNendoItaruDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeiNendoItaruDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShutsuryokuGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutsuryokuGengo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShutsuryokuYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutsuryokuYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShutsuryokuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutsuryokuTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShutsuryokuTsukimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutsuryokuTsukime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuTanniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingakuTanni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TitleDoKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleDoKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KaikeiJimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaikeiJimushoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukeiNendoItaruYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeiNendoItaruYear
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiNikiHikakuShisanOutputHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiNikiHikakuShisanOutputHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiNikiHikakuShisanOutputHeaderRowChanging As C_ZaiNikiHikakuShisanOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiNikiHikakuShisanOutputHeaderRowChanged As C_ZaiNikiHikakuShisanOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiNikiHikakuShisanOutputHeaderRowDeleting As C_ZaiNikiHikakuShisanOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiNikiHikakuShisanOutputHeaderRowDeleted As C_ZaiNikiHikakuShisanOutputHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiNikiHikakuShisanOutputHeaderRow(ByVal row As C_ZaiNikiHikakuShisanOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiNikiHikakuShisanOutputHeaderRow(ByVal RuikeiKikan As String, ByVal KomonsakiName As String, ByVal KomonsakiID As String, ByVal ChohyoFukudai As String, ByVal ShukeiNendoJiGengo As String, ByVal ShukeiNendoJiYear As Integer, ByVal ShukeiNendoJiMonth As Integer, ByVal ShukeiNendoJiDay As Integer, ByVal ShukeiNendoItaruGengo As String, ByVal ShukeiNendoItaruMonth As Integer, ByVal ShukeiNendoItaruDay As Integer, ByVal ShutsuryokuGengo As String, ByVal ShutsuryokuYear As Integer, ByVal ShutsuryokuTsuki As Integer, ByVal ShutsuryokuTsukime As String, ByVal KingakuTanni As String, ByVal TitleDoKingaku As String, ByVal KaikeiJimushoName As String, ByVal ShukeiNendoItaruYear As Integer) As C_ZaiNikiHikakuShisanOutputHeaderRow
            Dim rowC_ZaiNikiHikakuShisanOutputHeaderRow As C_ZaiNikiHikakuShisanOutputHeaderRow = CType(Me.NewRow,C_ZaiNikiHikakuShisanOutputHeaderRow)
            Dim columnValuesArray() As Object = New Object() {RuikeiKikan, KomonsakiName, KomonsakiID, ChohyoFukudai, ShukeiNendoJiGengo, ShukeiNendoJiYear, ShukeiNendoJiMonth, ShukeiNendoJiDay, ShukeiNendoItaruGengo, ShukeiNendoItaruMonth, ShukeiNendoItaruDay, ShutsuryokuGengo, ShutsuryokuYear, ShutsuryokuTsuki, ShutsuryokuTsukime, KingakuTanni, TitleDoKingaku, KaikeiJimushoName, ShukeiNendoItaruYear}
            rowC_ZaiNikiHikakuShisanOutputHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiNikiHikakuShisanOutputHeaderRow)
            Return rowC_ZaiNikiHikakuShisanOutputHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiNikiHikakuShisanOutputHeaderDataTable = CType(MyBase.Clone,C_ZaiNikiHikakuShisanOutputHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiNikiHikakuShisanOutputHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRuikeiKikan = MyBase.Columns("RuikeiKikan")
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnKomonsakiID = MyBase.Columns("KomonsakiID")
            Me.columnChohyoFukudai = MyBase.Columns("ChohyoFukudai")
            Me.columnShukeiNendoJiGengo = MyBase.Columns("ShukeiNendoJiGengo")
            Me.columnShukeiNendoJiYear = MyBase.Columns("ShukeiNendoJiYear")
            Me.columnShukeiNendoJiMonth = MyBase.Columns("ShukeiNendoJiMonth")
            Me.columnShukeiNendoJiDay = MyBase.Columns("ShukeiNendoJiDay")
            Me.columnShukeiNendoItaruGengo = MyBase.Columns("ShukeiNendoItaruGengo")
            Me.columnShukeiNendoItaruMonth = MyBase.Columns("ShukeiNendoItaruMonth")
            Me.columnShukeiNendoItaruDay = MyBase.Columns("ShukeiNendoItaruDay")
            Me.columnShutsuryokuGengo = MyBase.Columns("ShutsuryokuGengo")
            Me.columnShutsuryokuYear = MyBase.Columns("ShutsuryokuYear")
            Me.columnShutsuryokuTsuki = MyBase.Columns("ShutsuryokuTsuki")
            Me.columnShutsuryokuTsukime = MyBase.Columns("ShutsuryokuTsukime")
            Me.columnKingakuTanni = MyBase.Columns("KingakuTanni")
            Me.columnTitleDoKingaku = MyBase.Columns("TitleDoKingaku")
            Me.columnKaikeiJimushoName = MyBase.Columns("KaikeiJimushoName")
            Me.columnShukeiNendoItaruYear = MyBase.Columns("ShukeiNendoItaruYear")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRuikeiKikan = New Global.System.Data.DataColumn("RuikeiKikan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuikeiKikan)
            Me.columnKomonsakiName = New Global.System.Data.DataColumn("KomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiName)
            Me.columnKomonsakiID = New Global.System.Data.DataColumn("KomonsakiID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiID)
            Me.columnChohyoFukudai = New Global.System.Data.DataColumn("ChohyoFukudai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoFukudai)
            Me.columnShukeiNendoJiGengo = New Global.System.Data.DataColumn("ShukeiNendoJiGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeiNendoJiGengo)
            Me.columnShukeiNendoJiYear = New Global.System.Data.DataColumn("ShukeiNendoJiYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeiNendoJiYear)
            Me.columnShukeiNendoJiMonth = New Global.System.Data.DataColumn("ShukeiNendoJiMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeiNendoJiMonth)
            Me.columnShukeiNendoJiDay = New Global.System.Data.DataColumn("ShukeiNendoJiDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeiNendoJiDay)
            Me.columnShukeiNendoItaruGengo = New Global.System.Data.DataColumn("ShukeiNendoItaruGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeiNendoItaruGengo)
            Me.columnShukeiNendoItaruMonth = New Global.System.Data.DataColumn("ShukeiNendoItaruMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeiNendoItaruMonth)
            Me.columnShukeiNendoItaruDay = New Global.System.Data.DataColumn("ShukeiNendoItaruDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeiNendoItaruDay)
            Me.columnShutsuryokuGengo = New Global.System.Data.DataColumn("ShutsuryokuGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutsuryokuGengo)
            Me.columnShutsuryokuYear = New Global.System.Data.DataColumn("ShutsuryokuYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutsuryokuYear)
            Me.columnShutsuryokuTsuki = New Global.System.Data.DataColumn("ShutsuryokuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutsuryokuTsuki)
            Me.columnShutsuryokuTsukime = New Global.System.Data.DataColumn("ShutsuryokuTsukime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutsuryokuTsukime)
            Me.columnKingakuTanni = New Global.System.Data.DataColumn("KingakuTanni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingakuTanni)
            Me.columnTitleDoKingaku = New Global.System.Data.DataColumn("TitleDoKingaku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleDoKingaku)
            Me.columnKaikeiJimushoName = New Global.System.Data.DataColumn("KaikeiJimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaikeiJimushoName)
            Me.columnShukeiNendoItaruYear = New Global.System.Data.DataColumn("ShukeiNendoItaruYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeiNendoItaruYear)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiNikiHikakuShisanOutputHeaderRow() As C_ZaiNikiHikakuShisanOutputHeaderRow
            Return CType(Me.NewRow,C_ZaiNikiHikakuShisanOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiNikiHikakuShisanOutputHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiNikiHikakuShisanOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiNikiHikakuShisanOutputHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiNikiHikakuShisanOutputHeaderRowChanged(Me, New C_ZaiNikiHikakuShisanOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiNikiHikakuShisanOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiNikiHikakuShisanOutputHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiNikiHikakuShisanOutputHeaderRowChanging(Me, New C_ZaiNikiHikakuShisanOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiNikiHikakuShisanOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiNikiHikakuShisanOutputHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiNikiHikakuShisanOutputHeaderRowDeleted(Me, New C_ZaiNikiHikakuShisanOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiNikiHikakuShisanOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiNikiHikakuShisanOutputHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiNikiHikakuShisanOutputHeaderRowDeleting(Me, New C_ZaiNikiHikakuShisanOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiNikiHikakuShisanOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiNikiHikakuShisanOutputHeaderRow(ByVal row As C_ZaiNikiHikakuShisanOutputHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiNikiHikakuShisanOutputHeaderData = New CZaiNikiHikakuShisanOutputHeaderData()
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
            attribute2.FixedValue = "C_ZaiNikiHikakuShisanOutputHeaderDataTable"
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
    Partial Public Class C_ZaiNikiHikakuShisanOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiNikiHikakuShisanOutputHeader As C_ZaiNikiHikakuShisanOutputHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiNikiHikakuShisanOutputHeader = CType(Me.Table,C_ZaiNikiHikakuShisanOutputHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKikan() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.RuikeiKikanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.RuikeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKikan() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.RuikeiKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'RuikeiKikan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.RuikeiKikanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiName() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'KomonsakiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiID() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'KomonsakiID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoFukudai() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ChohyoFukudaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ChohyoFukudaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoFukudai() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ChohyoFukudaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ChohyoFukudai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ChohyoFukudaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeiNendoJiGengo() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiGengoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeiNendoJiGengo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShukeiNendoJiGengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiGengoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeiNendoJiYear() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeiNendoJiYear() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShukeiNendoJiYear' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeiNendoJiMonth() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeiNendoJiMonth() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShukeiNendoJiMonth' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeiNendoJiDay() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeiNendoJiDay() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShukeiNendoJiDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeiNendoItaruGengo() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruGengoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeiNendoItaruGengo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShukeiNendoItaruGengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruGengoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeiNendoItaruMonth() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeiNendoItaruMonth() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShukeiNendoItaruMonth' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeiNendoItaruDay() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeiNendoItaruDay() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShukeiNendoItaruDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutsuryokuGengo() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuGengoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutsuryokuGengo() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShutsuryokuGengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuGengoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutsuryokuYear() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutsuryokuYear() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShutsuryokuYear' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutsuryokuTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutsuryokuTsuki() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShutsuryokuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutsuryokuTsukime() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutsuryokuTsukime() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShutsuryokuTsukime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuTanni() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KingakuTanniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KingakuTanniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuTanni() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KingakuTanniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'KingakuTanni' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KingakuTanniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTitleDoKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.TitleDoKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.TitleDoKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TitleDoKingaku() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.TitleDoKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'TitleDoKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.TitleDoKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaikeiJimushoName() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KaikeiJimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KaikeiJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaikeiJimushoName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KaikeiJimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'KaikeiJimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KaikeiJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeiNendoItaruYear() As Object
            Get
                Return Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeiNendoItaruYear() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiNikiHikakuShisanOutputHeader' にある列 'ShukeiNendoItaruYear' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.RuikeiKikanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiKikanNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.RuikeiKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiNameNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiIDNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KomonsakiIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoFukudaiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ChohyoFukudaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoFukudaiNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ChohyoFukudaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShukeiNendoJiGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiGengoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShukeiNendoJiGengoNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShukeiNendoJiYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShukeiNendoJiYearNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShukeiNendoJiMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShukeiNendoJiMonthNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShukeiNendoJiDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShukeiNendoJiDayNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoJiDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShukeiNendoItaruGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruGengoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShukeiNendoItaruGengoNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShukeiNendoItaruMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShukeiNendoItaruMonthNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShukeiNendoItaruDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShukeiNendoItaruDayNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShutsuryokuGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuGengoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShutsuryokuGengoNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShutsuryokuYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShutsuryokuYearNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShutsuryokuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShutsuryokuTsukiNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShutsuryokuTsukimeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShutsuryokuTsukimeNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShutsuryokuTsukimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuTanniNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KingakuTanniColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuTanniNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KingakuTanniColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTitleDoKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.TitleDoKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTitleDoKingakuNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.TitleDoKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKaikeiJimushoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KaikeiJimushoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKaikeiJimushoNameNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.KaikeiJimushoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShukeiNendoItaruYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShukeiNendoItaruYearNull()
            Me(Me.tableC_ZaiNikiHikakuShisanOutputHeader.ShukeiNendoItaruYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiNikiHikakuShisanOutputHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiNikiHikakuShisanOutputHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiNikiHikakuShisanOutputHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiNikiHikakuShisanOutputHeaderRow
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
