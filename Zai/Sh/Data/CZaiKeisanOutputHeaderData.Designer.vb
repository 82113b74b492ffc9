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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiKeisanOutputHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiKeisanOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiKeisanOutputHeaderData"
    
    Private tableC_ZaiKeisanOutputHeader As C_ZaiKeisanOutputHeaderDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("C_ZaiKeisanOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKeisanOutputHeaderDataTable(ds.Tables("C_ZaiKeisanOutputHeader")))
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
    Public ReadOnly Property C_ZaiKeisanOutputHeader() As C_ZaiKeisanOutputHeaderDataTable
        Get
            Return Me.tableC_ZaiKeisanOutputHeader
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
        Dim cln As CZaiKeisanOutputHeaderData = CType(MyBase.Clone,CZaiKeisanOutputHeaderData)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("C_ZaiKeisanOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiKeisanOutputHeaderDataTable(ds.Tables("C_ZaiKeisanOutputHeader")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableC_ZaiKeisanOutputHeader = CType(MyBase.Tables("C_ZaiKeisanOutputHeader"),C_ZaiKeisanOutputHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiKeisanOutputHeader) Is Nothing) Then
                Me.tableC_ZaiKeisanOutputHeader.InitVars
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
        Me.tableC_ZaiKeisanOutputHeader = New C_ZaiKeisanOutputHeaderDataTable
        MyBase.Tables.Add(Me.tableC_ZaiKeisanOutputHeader)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiKeisanOutputHeader() As Boolean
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
        Dim ds As CZaiKeisanOutputHeaderData = New CZaiKeisanOutputHeaderData
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Delegate Sub C_ZaiKeisanOutputHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKeisanOutputHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiKeisanOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKeisanOutputHeaderRow)
        
        Private columnKomonsakiCode As Global.System.Data.DataColumn
        
        Private columnKomonsakiName As Global.System.Data.DataColumn
        
        Private columnChohyoName As Global.System.Data.DataColumn
        
        Private columnFromGengo As Global.System.Data.DataColumn
        
        Private columnFromYear As Global.System.Data.DataColumn
        
        Private columnFromMonth As Global.System.Data.DataColumn
        
        Private columnFromDay As Global.System.Data.DataColumn
        
        Private columnToGengo As Global.System.Data.DataColumn
        
        Private columnToYear As Global.System.Data.DataColumn
        
        Private columnToMonth As Global.System.Data.DataColumn
        
        Private columnToDay As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiName As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiName As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKingakuGokei As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiShohizeiGokei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKingakuGokei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKingakuName As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiFurikaeShohizeiGokei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiFurikaeShohizeiName As Global.System.Data.DataColumn
        
        Private columnKazeiUriagedakaGokei As Global.System.Data.DataColumn
        
        Private columnYushutsuGokei As Global.System.Data.DataColumn
        
        Private columnHiKazeiYushutsuGokei As Global.System.Data.DataColumn
        
        Private columnHiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnZeinukiZeikomiKingakuGokei As Global.System.Data.DataColumn
        
        Private columnZeinukiZeikomiKingakuGokeiName As Global.System.Data.DataColumn
        
        Private columnKazeiHyojungakuGokei As Global.System.Data.DataColumn
        
        Private columnShohizeigakuGokei As Global.System.Data.DataColumn
        
        Private columnKazeiUriageWariai As Global.System.Data.DataColumn
        
        Private columnKokuzeiGokei As Global.System.Data.DataColumn
        
        Private columnChihoShohizeiGokei As Global.System.Data.DataColumn
        
        Private columnTokuteiKazeiShiireGokei As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiKeisanOutputHeader"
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
        Public ReadOnly Property KomonsakiCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiCode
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
        Public ReadOnly Property ChohyoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChohyoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromGengo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToGengo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKingakuGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKingakuGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiShohizeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiShohizeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKingakuGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKingakuGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKingakuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKingakuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiFurikaeShohizeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiFurikaeShohizeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiFurikaeShohizeiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiFurikaeShohizeiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriagedakaGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriagedakaGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YushutsuGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYushutsuGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HiKazeiYushutsuGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiKazeiYushutsuGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiZeikomiKingakuGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiZeikomiKingakuGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiZeikomiKingakuGokeiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiZeikomiKingakuGokeiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiHyojungakuGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojungakuGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiUriageWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageWariai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KokuzeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokuzeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoShohizeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKazeiShiireGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKazeiShiireGokei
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKeisanOutputHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiKeisanOutputHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputHeaderRowChanging As C_ZaiKeisanOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputHeaderRowChanged As C_ZaiKeisanOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputHeaderRowDeleting As C_ZaiKeisanOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKeisanOutputHeaderRowDeleted As C_ZaiKeisanOutputHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKeisanOutputHeaderRow(ByVal row As C_ZaiKeisanOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKeisanOutputHeaderRow( _
                    ByVal KomonsakiCode As String,  _
                    ByVal KomonsakiName As String,  _
                    ByVal ChohyoName As String,  _
                    ByVal FromGengo As String,  _
                    ByVal FromYear As Integer,  _
                    ByVal FromMonth As Integer,  _
                    ByVal FromDay As Integer,  _
                    ByVal ToGengo As String,  _
                    ByVal ToYear As Integer,  _
                    ByVal ToMonth As Integer,  _
                    ByVal ToDay As Integer,  _
                    ByVal ZeinukiTorihikiName As String,  _
                    ByVal ZeikomiTorihikiName As String,  _
                    ByVal ZeinukiTorihikiKingakuGokei As Decimal,  _
                    ByVal ZeinukiTorihikiShohizeiGokei As Decimal,  _
                    ByVal ZeikomiTorihikiKingakuGokei As Decimal,  _
                    ByVal ZeikomiTorihikiKingakuName As String,  _
                    ByVal ZeikomiTorihikiFurikaeShohizeiGokei As Decimal,  _
                    ByVal ZeikomiTorihikiFurikaeShohizeiName As String,  _
                    ByVal KazeiUriagedakaGokei As Decimal,  _
                    ByVal YushutsuGokei As Decimal,  _
                    ByVal HiKazeiYushutsuGokei As Decimal,  _
                    ByVal HiKazeiGokei As Decimal,  _
                    ByVal ZeinukiZeikomiKingakuGokei As Decimal,  _
                    ByVal ZeinukiZeikomiKingakuGokeiName As String,  _
                    ByVal KazeiHyojungakuGokei As Decimal,  _
                    ByVal ShohizeigakuGokei As Decimal,  _
                    ByVal KazeiUriageWariai As String,  _
                    ByVal KokuzeiGokei As Decimal,  _
                    ByVal ChihoShohizeiGokei As Decimal,  _
                    ByVal TokuteiKazeiShiireGokei As Decimal) As C_ZaiKeisanOutputHeaderRow
            Dim rowC_ZaiKeisanOutputHeaderRow As C_ZaiKeisanOutputHeaderRow = CType(Me.NewRow,C_ZaiKeisanOutputHeaderRow)
            Dim columnValuesArray() As Object = New Object() {KomonsakiCode, KomonsakiName, ChohyoName, FromGengo, FromYear, FromMonth, FromDay, ToGengo, ToYear, ToMonth, ToDay, ZeinukiTorihikiName, ZeikomiTorihikiName, ZeinukiTorihikiKingakuGokei, ZeinukiTorihikiShohizeiGokei, ZeikomiTorihikiKingakuGokei, ZeikomiTorihikiKingakuName, ZeikomiTorihikiFurikaeShohizeiGokei, ZeikomiTorihikiFurikaeShohizeiName, KazeiUriagedakaGokei, YushutsuGokei, HiKazeiYushutsuGokei, HiKazeiGokei, ZeinukiZeikomiKingakuGokei, ZeinukiZeikomiKingakuGokeiName, KazeiHyojungakuGokei, ShohizeigakuGokei, KazeiUriageWariai, KokuzeiGokei, ChihoShohizeiGokei, TokuteiKazeiShiireGokei}
            rowC_ZaiKeisanOutputHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiKeisanOutputHeaderRow)
            Return rowC_ZaiKeisanOutputHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiKeisanOutputHeaderDataTable = CType(MyBase.Clone,C_ZaiKeisanOutputHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKeisanOutputHeaderDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKomonsakiCode = MyBase.Columns("KomonsakiCode")
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnChohyoName = MyBase.Columns("ChohyoName")
            Me.columnFromGengo = MyBase.Columns("FromGengo")
            Me.columnFromYear = MyBase.Columns("FromYear")
            Me.columnFromMonth = MyBase.Columns("FromMonth")
            Me.columnFromDay = MyBase.Columns("FromDay")
            Me.columnToGengo = MyBase.Columns("ToGengo")
            Me.columnToYear = MyBase.Columns("ToYear")
            Me.columnToMonth = MyBase.Columns("ToMonth")
            Me.columnToDay = MyBase.Columns("ToDay")
            Me.columnZeinukiTorihikiName = MyBase.Columns("ZeinukiTorihikiName")
            Me.columnZeikomiTorihikiName = MyBase.Columns("ZeikomiTorihikiName")
            Me.columnZeinukiTorihikiKingakuGokei = MyBase.Columns("ZeinukiTorihikiKingakuGokei")
            Me.columnZeinukiTorihikiShohizeiGokei = MyBase.Columns("ZeinukiTorihikiShohizeiGokei")
            Me.columnZeikomiTorihikiKingakuGokei = MyBase.Columns("ZeikomiTorihikiKingakuGokei")
            Me.columnZeikomiTorihikiKingakuName = MyBase.Columns("ZeikomiTorihikiKingakuName")
            Me.columnZeikomiTorihikiFurikaeShohizeiGokei = MyBase.Columns("ZeikomiTorihikiFurikaeShohizeiGokei")
            Me.columnZeikomiTorihikiFurikaeShohizeiName = MyBase.Columns("ZeikomiTorihikiFurikaeShohizeiName")
            Me.columnKazeiUriagedakaGokei = MyBase.Columns("KazeiUriagedakaGokei")
            Me.columnYushutsuGokei = MyBase.Columns("YushutsuGokei")
            Me.columnHiKazeiYushutsuGokei = MyBase.Columns("HiKazeiYushutsuGokei")
            Me.columnHiKazeiGokei = MyBase.Columns("HiKazeiGokei")
            Me.columnZeinukiZeikomiKingakuGokei = MyBase.Columns("ZeinukiZeikomiKingakuGokei")
            Me.columnZeinukiZeikomiKingakuGokeiName = MyBase.Columns("ZeinukiZeikomiKingakuGokeiName")
            Me.columnKazeiHyojungakuGokei = MyBase.Columns("KazeiHyojungakuGokei")
            Me.columnShohizeigakuGokei = MyBase.Columns("ShohizeigakuGokei")
            Me.columnKazeiUriageWariai = MyBase.Columns("KazeiUriageWariai")
            Me.columnKokuzeiGokei = MyBase.Columns("KokuzeiGokei")
            Me.columnChihoShohizeiGokei = MyBase.Columns("ChihoShohizeiGokei")
            Me.columnTokuteiKazeiShiireGokei = MyBase.Columns("TokuteiKazeiShiireGokei")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKomonsakiCode = New Global.System.Data.DataColumn("KomonsakiCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiCode)
            Me.columnKomonsakiName = New Global.System.Data.DataColumn("KomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiName)
            Me.columnChohyoName = New Global.System.Data.DataColumn("ChohyoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChohyoName)
            Me.columnFromGengo = New Global.System.Data.DataColumn("FromGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromGengo)
            Me.columnFromYear = New Global.System.Data.DataColumn("FromYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromYear)
            Me.columnFromMonth = New Global.System.Data.DataColumn("FromMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromMonth)
            Me.columnFromDay = New Global.System.Data.DataColumn("FromDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromDay)
            Me.columnToGengo = New Global.System.Data.DataColumn("ToGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToGengo)
            Me.columnToYear = New Global.System.Data.DataColumn("ToYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToYear)
            Me.columnToMonth = New Global.System.Data.DataColumn("ToMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToMonth)
            Me.columnToDay = New Global.System.Data.DataColumn("ToDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToDay)
            Me.columnZeinukiTorihikiName = New Global.System.Data.DataColumn("ZeinukiTorihikiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiName)
            Me.columnZeikomiTorihikiName = New Global.System.Data.DataColumn("ZeikomiTorihikiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiName)
            Me.columnZeinukiTorihikiKingakuGokei = New Global.System.Data.DataColumn("ZeinukiTorihikiKingakuGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiKingakuGokei)
            Me.columnZeinukiTorihikiShohizeiGokei = New Global.System.Data.DataColumn("ZeinukiTorihikiShohizeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiShohizeiGokei)
            Me.columnZeikomiTorihikiKingakuGokei = New Global.System.Data.DataColumn("ZeikomiTorihikiKingakuGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKingakuGokei)
            Me.columnZeikomiTorihikiKingakuName = New Global.System.Data.DataColumn("ZeikomiTorihikiKingakuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKingakuName)
            Me.columnZeikomiTorihikiFurikaeShohizeiGokei = New Global.System.Data.DataColumn("ZeikomiTorihikiFurikaeShohizeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiFurikaeShohizeiGokei)
            Me.columnZeikomiTorihikiFurikaeShohizeiName = New Global.System.Data.DataColumn("ZeikomiTorihikiFurikaeShohizeiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiFurikaeShohizeiName)
            Me.columnKazeiUriagedakaGokei = New Global.System.Data.DataColumn("KazeiUriagedakaGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriagedakaGokei)
            Me.columnYushutsuGokei = New Global.System.Data.DataColumn("YushutsuGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYushutsuGokei)
            Me.columnHiKazeiYushutsuGokei = New Global.System.Data.DataColumn("HiKazeiYushutsuGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiKazeiYushutsuGokei)
            Me.columnHiKazeiGokei = New Global.System.Data.DataColumn("HiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiKazeiGokei)
            Me.columnZeinukiZeikomiKingakuGokei = New Global.System.Data.DataColumn("ZeinukiZeikomiKingakuGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiZeikomiKingakuGokei)
            Me.columnZeinukiZeikomiKingakuGokeiName = New Global.System.Data.DataColumn("ZeinukiZeikomiKingakuGokeiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiZeikomiKingakuGokeiName)
            Me.columnKazeiHyojungakuGokei = New Global.System.Data.DataColumn("KazeiHyojungakuGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojungakuGokei)
            Me.columnShohizeigakuGokei = New Global.System.Data.DataColumn("ShohizeigakuGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuGokei)
            Me.columnKazeiUriageWariai = New Global.System.Data.DataColumn("KazeiUriageWariai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageWariai)
            Me.columnKokuzeiGokei = New Global.System.Data.DataColumn("KokuzeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokuzeiGokei)
            Me.columnChihoShohizeiGokei = New Global.System.Data.DataColumn("ChihoShohizeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizeiGokei)
            Me.columnTokuteiKazeiShiireGokei = New Global.System.Data.DataColumn("TokuteiKazeiShiireGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKazeiShiireGokei)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiKeisanOutputHeaderRow() As C_ZaiKeisanOutputHeaderRow
            Return CType(Me.NewRow,C_ZaiKeisanOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiKeisanOutputHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiKeisanOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiKeisanOutputHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeisanOutputHeaderRowChanged(Me, New C_ZaiKeisanOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiKeisanOutputHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeisanOutputHeaderRowChanging(Me, New C_ZaiKeisanOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiKeisanOutputHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeisanOutputHeaderRowDeleted(Me, New C_ZaiKeisanOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiKeisanOutputHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiKeisanOutputHeaderRowDeleting(Me, New C_ZaiKeisanOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiKeisanOutputHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiKeisanOutputHeaderRow(ByVal row As C_ZaiKeisanOutputHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CZaiKeisanOutputHeaderData = New CZaiKeisanOutputHeaderData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiKeisanOutputHeaderDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class C_ZaiKeisanOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiKeisanOutputHeader As C_ZaiKeisanOutputHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKeisanOutputHeader = CType(Me.Table,C_ZaiKeisanOutputHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiCode() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.KomonsakiCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KomonsakiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.KomonsakiCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'KomonsakiCode' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KomonsakiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiName() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.KomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.KomonsakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'KomonsakiName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoName() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ChohyoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ChohyoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.ChohyoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ChohyoName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ChohyoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromGengo() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.FromGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.FromGengoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromGengo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.FromGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'FromGengo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.FromGengoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromYear() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.FromYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.FromYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromYear() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputHeader.FromYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'FromYear' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.FromYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromMonth() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.FromMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.FromMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromMonth() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputHeader.FromMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'FromMonth' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.FromMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromDay() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.FromDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.FromDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromDay() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputHeader.FromDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'FromDay' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.FromDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToGengo() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ToGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ToGengoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToGengo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.ToGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ToGengo' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ToGengoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToYear() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ToYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ToYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToYear() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputHeader.ToYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ToYear' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ToYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToMonth() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ToMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ToMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToMonth() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputHeader.ToMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ToMonth' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ToMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToDay() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ToDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ToDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToDay() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKeisanOutputHeader.ToDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ToDay' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ToDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiName() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ZeinukiTorihikiName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiName() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ZeikomiTorihikiName' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKingakuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiKingakuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiKingakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKingakuGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiKingakuGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ZeinukiTorihikiKingakuGokei' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiKingakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiShohizeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiShohizeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiShohizeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiShohizeiGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiShohizeiGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ZeinukiTorihikiShohizeiGokei"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiShohizeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKingakuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKingakuGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ZeikomiTorihikiKingakuGokei'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKingakuName() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKingakuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ZeikomiTorihikiKingakuName' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiFurikaeShohizeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiFurikaeShohizeiGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ZeikomiTorihikiFurikaeShohize"& _ 
                            "iGokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiFurikaeShohizeiName() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiFurikaeShohizeiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ZeikomiTorihikiFurikaeShohize"& _ 
                            "iName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriagedakaGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.KazeiUriagedakaGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KazeiUriagedakaGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriagedakaGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.KazeiUriagedakaGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'KazeiUriagedakaGokei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KazeiUriagedakaGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYushutsuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.YushutsuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.YushutsuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YushutsuGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.YushutsuGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'YushutsuGokei' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.YushutsuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiKazeiYushutsuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.HiKazeiYushutsuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.HiKazeiYushutsuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HiKazeiYushutsuGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.HiKazeiYushutsuGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'HiKazeiYushutsuGokei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.HiKazeiYushutsuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.HiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.HiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HiKazeiGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.HiKazeiGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'HiKazeiGokei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.HiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiZeikomiKingakuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiZeikomiKingakuGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ZeinukiZeikomiKingakuGokei' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiZeikomiKingakuGokeiName() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiZeikomiKingakuGokeiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ZeinukiZeikomiKingakuGokeiName"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojungakuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.KazeiHyojungakuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KazeiHyojungakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojungakuGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.KazeiHyojungakuGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'KazeiHyojungakuGokei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KazeiHyojungakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ShohizeigakuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ShohizeigakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.ShohizeigakuGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ShohizeigakuGokei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ShohizeigakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageWariai() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.KazeiUriageWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KazeiUriageWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageWariai() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKeisanOutputHeader.KazeiUriageWariaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'KazeiUriageWariai' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KazeiUriageWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokuzeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.KokuzeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KokuzeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokuzeiGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.KokuzeiGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'KokuzeiGokei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.KokuzeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoShohizeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.ChihoShohizeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ChihoShohizeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizeiGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.ChihoShohizeiGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'ChihoShohizeiGokei' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.ChihoShohizeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKazeiShiireGokei() As Object
            Get
                Return Me(Me.tableC_ZaiKeisanOutputHeader.TokuteiKazeiShiireGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.TokuteiKazeiShiireGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKazeiShiireGokei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKeisanOutputHeader.TokuteiKazeiShiireGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeisanOutputHeader' にある列 'TokuteiKazeiShiireGokei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeisanOutputHeader.TokuteiKazeiShiireGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.KomonsakiCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiCodeNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.KomonsakiCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.KomonsakiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiNameNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.KomonsakiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ChohyoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoNameNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ChohyoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.FromGengoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromGengoNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.FromGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.FromYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromYearNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.FromYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.FromMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromMonthNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.FromMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.FromDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromDayNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.FromDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ToGengoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToGengoNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ToGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ToYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToYearNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ToYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ToMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToMonthNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ToMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ToDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToDayNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ToDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiNameNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiNameNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiKingakuGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiKingakuGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiKingakuGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiKingakuGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiShohizeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiShohizeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiShohizeiGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiTorihikiShohizeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKingakuGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKingakuGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKingakuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKingakuNameNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiKingakuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiFurikaeShohizeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiFurikaeShohizeiGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiFurikaeShohizeiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiFurikaeShohizeiNameNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriagedakaGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.KazeiUriagedakaGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriagedakaGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.KazeiUriagedakaGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYushutsuGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.YushutsuGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYushutsuGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.YushutsuGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiKazeiYushutsuGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.HiKazeiYushutsuGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiKazeiYushutsuGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.HiKazeiYushutsuGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.HiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiKazeiGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.HiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiZeikomiKingakuGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiZeikomiKingakuGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiZeikomiKingakuGokeiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiZeikomiKingakuGokeiNameNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiHyojungakuGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.KazeiHyojungakuGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiHyojungakuGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.KazeiHyojungakuGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ShohizeigakuGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ShohizeigakuGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageWariaiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.KazeiUriageWariaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageWariaiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.KazeiUriageWariaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKokuzeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.KokuzeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKokuzeiGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.KokuzeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChihoShohizeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.ChihoShohizeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChihoShohizeiGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.ChihoShohizeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKazeiShiireGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeisanOutputHeader.TokuteiKazeiShiireGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKazeiShiireGokeiNull()
            Me(Me.tableC_ZaiKeisanOutputHeader.TokuteiKazeiShiireGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiKeisanOutputHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiKeisanOutputHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiKeisanOutputHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiKeisanOutputHeaderRow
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
