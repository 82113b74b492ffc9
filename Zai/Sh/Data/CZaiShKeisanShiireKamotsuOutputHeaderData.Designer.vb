Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiShKeisanShiireKamotsuOutputHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiShKeisanShiireKamotsuOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiShKeisanShiireKamotsuOutputHeaderData"
    
    Private tableC_ZaiShKeisanShiireKamotsuOutputHeader As C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable
    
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
            If (Not (ds.Tables("C_ZaiShKeisanShiireKamotsuOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable(ds.Tables("C_ZaiShKeisanShiireKamotsuOutputHeader")))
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
    Public ReadOnly Property C_ZaiShKeisanShiireKamotsuOutputHeader() As C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable
        Get
            Return Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader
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
        Dim cln As CZaiShKeisanShiireKamotsuOutputHeaderData = CType(MyBase.Clone,CZaiShKeisanShiireKamotsuOutputHeaderData)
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
            If (Not (ds.Tables("C_ZaiShKeisanShiireKamotsuOutputHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable(ds.Tables("C_ZaiShKeisanShiireKamotsuOutputHeader")))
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
        Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader = CType(MyBase.Tables("C_ZaiShKeisanShiireKamotsuOutputHeader"),C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader) Is Nothing) Then
                Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiShKeisanShiireKamotsuOutputHeaderData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader = New C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiShKeisanShiireKamotsuOutputHeader() As Boolean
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
        Dim ds As CZaiShKeisanShiireKamotsuOutputHeaderData = New CZaiShKeisanShiireKamotsuOutputHeaderData()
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
    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShKeisanShiireKamotsuOutputHeaderRow)
        
        Private columnKomonsakiCode As Global.System.Data.DataColumn
        
        Private columnKomonsakiName As Global.System.Data.DataColumn
        
        Private columnFromGengo As Global.System.Data.DataColumn
        
        Private columnFromYear As Global.System.Data.DataColumn
        
        Private columnFromMonth As Global.System.Data.DataColumn
        
        Private columnFromDay As Global.System.Data.DataColumn
        
        Private columnToGengo As Global.System.Data.DataColumn
        
        Private columnToYear As Global.System.Data.DataColumn
        
        Private columnToMonth As Global.System.Data.DataColumn
        
        Private columnToDay As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiHiKaazeiGokei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiHiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnShohizeiHiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnZeinukiTorihikiKazeiHiKaazeiGokei As Global.System.Data.DataColumn
        
        Private columnZeikomiTorihikiKazeiHiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnShohizeiKazeiHiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuKazeiGokei As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiGokei As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuHiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnShiharaiTaikagakuKazeiHiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnShohizeigakuKazeiHiKazeiGokei As Global.System.Data.DataColumn
        
        Private columnKojoShohizeigakuGokei As Global.System.Data.DataColumn
        
        Private columnShirekojoAnbun As Global.System.Data.DataColumn
        
        Private columnKazeiUriageWariai As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRitsu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiShKeisanShiireKamotsuOutputHeader"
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
        Public ReadOnly Property ZeinukiTorihikiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiHiKaazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiHiKaazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiHiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiHiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiHiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiHiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeinukiTorihikiKazeiHiKaazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeinukiTorihikiKazeiHiKaazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeikomiTorihikiKazeiHiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeikomiTorihikiKazeiHiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiKazeiHiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiKazeiHiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiTaikagakuKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTaikagakuKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiTaikagakuHiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTaikagakuHiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuHiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuHiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiTaikagakuKazeiHiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiTaikagakuKazeiHiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuKazeiHiKazeiGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuKazeiHiKazeiGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoShohizeigakuGokeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShohizeigakuGokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShirekojoAnbunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShirekojoAnbun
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
        Public ReadOnly Property KazeiUriageRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRitsu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiShKeisanShiireKamotsuOutputHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiShKeisanShiireKamotsuOutputHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKeisanShiireKamotsuOutputHeaderRowChanging As C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKeisanShiireKamotsuOutputHeaderRowChanged As C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKeisanShiireKamotsuOutputHeaderRowDeleting As C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShKeisanShiireKamotsuOutputHeaderRowDeleted As C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiShKeisanShiireKamotsuOutputHeaderRow(ByVal row As C_ZaiShKeisanShiireKamotsuOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiShKeisanShiireKamotsuOutputHeaderRow(ByVal KomonsakiCode As String, ByVal KomonsakiName As String, ByVal FromGengo As String, ByVal FromYear As Integer, ByVal FromMonth As Integer, ByVal FromDay As Integer, ByVal ToGengo As String, ByVal ToYear As Integer, ByVal ToMonth As Integer, ByVal ToDay As Integer, ByVal ZeinukiTorihikiKazeiGokei As Decimal, ByVal ZeikomiTorihikiKazeiGokei As Decimal, ByVal ShohizeiKazeiGokei As Decimal, ByVal ZeinukiTorihikiHiKaazeiGokei As Decimal, ByVal ZeikomiTorihikiHiKazeiGokei As Decimal, ByVal ShohizeiHiKazeiGokei As Decimal, ByVal ZeinukiTorihikiKazeiHiKaazeiGokei As Decimal, ByVal ZeikomiTorihikiKazeiHiKazeiGokei As Decimal, ByVal ShohizeiKazeiHiKazeiGokei As Decimal, ByVal ShiharaiTaikagakuKazeiGokei As Decimal, ByVal ShohizeigakuKazeiGokei As Decimal, ByVal ShiharaiTaikagakuHiKazeiGokei As Decimal, ByVal ShohizeigakuHiKazeiGokei As Decimal, ByVal ShiharaiTaikagakuKazeiHiKazeiGokei As Decimal, ByVal ShohizeigakuKazeiHiKazeiGokei As Decimal, ByVal KojoShohizeigakuGokei As Decimal, ByVal ShirekojoAnbun As String, ByVal KazeiUriageWariai As String, ByVal KazeiUriageRitsu As String) As C_ZaiShKeisanShiireKamotsuOutputHeaderRow
            Dim rowC_ZaiShKeisanShiireKamotsuOutputHeaderRow As C_ZaiShKeisanShiireKamotsuOutputHeaderRow = CType(Me.NewRow,C_ZaiShKeisanShiireKamotsuOutputHeaderRow)
            Dim columnValuesArray() As Object = New Object() {KomonsakiCode, KomonsakiName, FromGengo, FromYear, FromMonth, FromDay, ToGengo, ToYear, ToMonth, ToDay, ZeinukiTorihikiKazeiGokei, ZeikomiTorihikiKazeiGokei, ShohizeiKazeiGokei, ZeinukiTorihikiHiKaazeiGokei, ZeikomiTorihikiHiKazeiGokei, ShohizeiHiKazeiGokei, ZeinukiTorihikiKazeiHiKaazeiGokei, ZeikomiTorihikiKazeiHiKazeiGokei, ShohizeiKazeiHiKazeiGokei, ShiharaiTaikagakuKazeiGokei, ShohizeigakuKazeiGokei, ShiharaiTaikagakuHiKazeiGokei, ShohizeigakuHiKazeiGokei, ShiharaiTaikagakuKazeiHiKazeiGokei, ShohizeigakuKazeiHiKazeiGokei, KojoShohizeigakuGokei, ShirekojoAnbun, KazeiUriageWariai, KazeiUriageRitsu}
            rowC_ZaiShKeisanShiireKamotsuOutputHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShKeisanShiireKamotsuOutputHeaderRow)
            Return rowC_ZaiShKeisanShiireKamotsuOutputHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable = CType(MyBase.Clone,C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKomonsakiCode = MyBase.Columns("KomonsakiCode")
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnFromGengo = MyBase.Columns("FromGengo")
            Me.columnFromYear = MyBase.Columns("FromYear")
            Me.columnFromMonth = MyBase.Columns("FromMonth")
            Me.columnFromDay = MyBase.Columns("FromDay")
            Me.columnToGengo = MyBase.Columns("ToGengo")
            Me.columnToYear = MyBase.Columns("ToYear")
            Me.columnToMonth = MyBase.Columns("ToMonth")
            Me.columnToDay = MyBase.Columns("ToDay")
            Me.columnZeinukiTorihikiKazeiGokei = MyBase.Columns("ZeinukiTorihikiKazeiGokei")
            Me.columnZeikomiTorihikiKazeiGokei = MyBase.Columns("ZeikomiTorihikiKazeiGokei")
            Me.columnShohizeiKazeiGokei = MyBase.Columns("ShohizeiKazeiGokei")
            Me.columnZeinukiTorihikiHiKaazeiGokei = MyBase.Columns("ZeinukiTorihikiHiKaazeiGokei")
            Me.columnZeikomiTorihikiHiKazeiGokei = MyBase.Columns("ZeikomiTorihikiHiKazeiGokei")
            Me.columnShohizeiHiKazeiGokei = MyBase.Columns("ShohizeiHiKazeiGokei")
            Me.columnZeinukiTorihikiKazeiHiKaazeiGokei = MyBase.Columns("ZeinukiTorihikiKazeiHiKaazeiGokei")
            Me.columnZeikomiTorihikiKazeiHiKazeiGokei = MyBase.Columns("ZeikomiTorihikiKazeiHiKazeiGokei")
            Me.columnShohizeiKazeiHiKazeiGokei = MyBase.Columns("ShohizeiKazeiHiKazeiGokei")
            Me.columnShiharaiTaikagakuKazeiGokei = MyBase.Columns("ShiharaiTaikagakuKazeiGokei")
            Me.columnShohizeigakuKazeiGokei = MyBase.Columns("ShohizeigakuKazeiGokei")
            Me.columnShiharaiTaikagakuHiKazeiGokei = MyBase.Columns("ShiharaiTaikagakuHiKazeiGokei")
            Me.columnShohizeigakuHiKazeiGokei = MyBase.Columns("ShohizeigakuHiKazeiGokei")
            Me.columnShiharaiTaikagakuKazeiHiKazeiGokei = MyBase.Columns("ShiharaiTaikagakuKazeiHiKazeiGokei")
            Me.columnShohizeigakuKazeiHiKazeiGokei = MyBase.Columns("ShohizeigakuKazeiHiKazeiGokei")
            Me.columnKojoShohizeigakuGokei = MyBase.Columns("KojoShohizeigakuGokei")
            Me.columnShirekojoAnbun = MyBase.Columns("ShirekojoAnbun")
            Me.columnKazeiUriageWariai = MyBase.Columns("KazeiUriageWariai")
            Me.columnKazeiUriageRitsu = MyBase.Columns("KazeiUriageRitsu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKomonsakiCode = New Global.System.Data.DataColumn("KomonsakiCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiCode)
            Me.columnKomonsakiName = New Global.System.Data.DataColumn("KomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiName)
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
            Me.columnZeinukiTorihikiKazeiGokei = New Global.System.Data.DataColumn("ZeinukiTorihikiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiKazeiGokei)
            Me.columnZeikomiTorihikiKazeiGokei = New Global.System.Data.DataColumn("ZeikomiTorihikiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKazeiGokei)
            Me.columnShohizeiKazeiGokei = New Global.System.Data.DataColumn("ShohizeiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiKazeiGokei)
            Me.columnZeinukiTorihikiHiKaazeiGokei = New Global.System.Data.DataColumn("ZeinukiTorihikiHiKaazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiHiKaazeiGokei)
            Me.columnZeikomiTorihikiHiKazeiGokei = New Global.System.Data.DataColumn("ZeikomiTorihikiHiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiHiKazeiGokei)
            Me.columnShohizeiHiKazeiGokei = New Global.System.Data.DataColumn("ShohizeiHiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiHiKazeiGokei)
            Me.columnZeinukiTorihikiKazeiHiKaazeiGokei = New Global.System.Data.DataColumn("ZeinukiTorihikiKazeiHiKaazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeinukiTorihikiKazeiHiKaazeiGokei)
            Me.columnZeikomiTorihikiKazeiHiKazeiGokei = New Global.System.Data.DataColumn("ZeikomiTorihikiKazeiHiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeikomiTorihikiKazeiHiKazeiGokei)
            Me.columnShohizeiKazeiHiKazeiGokei = New Global.System.Data.DataColumn("ShohizeiKazeiHiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiKazeiHiKazeiGokei)
            Me.columnShiharaiTaikagakuKazeiGokei = New Global.System.Data.DataColumn("ShiharaiTaikagakuKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTaikagakuKazeiGokei)
            Me.columnShohizeigakuKazeiGokei = New Global.System.Data.DataColumn("ShohizeigakuKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuKazeiGokei)
            Me.columnShiharaiTaikagakuHiKazeiGokei = New Global.System.Data.DataColumn("ShiharaiTaikagakuHiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTaikagakuHiKazeiGokei)
            Me.columnShohizeigakuHiKazeiGokei = New Global.System.Data.DataColumn("ShohizeigakuHiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuHiKazeiGokei)
            Me.columnShiharaiTaikagakuKazeiHiKazeiGokei = New Global.System.Data.DataColumn("ShiharaiTaikagakuKazeiHiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiTaikagakuKazeiHiKazeiGokei)
            Me.columnShohizeigakuKazeiHiKazeiGokei = New Global.System.Data.DataColumn("ShohizeigakuKazeiHiKazeiGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuKazeiHiKazeiGokei)
            Me.columnKojoShohizeigakuGokei = New Global.System.Data.DataColumn("KojoShohizeigakuGokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShohizeigakuGokei)
            Me.columnShirekojoAnbun = New Global.System.Data.DataColumn("ShirekojoAnbun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShirekojoAnbun)
            Me.columnKazeiUriageWariai = New Global.System.Data.DataColumn("KazeiUriageWariai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageWariai)
            Me.columnKazeiUriageRitsu = New Global.System.Data.DataColumn("KazeiUriageRitsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRitsu)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiShKeisanShiireKamotsuOutputHeaderRow() As C_ZaiShKeisanShiireKamotsuOutputHeaderRow
            Return CType(Me.NewRow,C_ZaiShKeisanShiireKamotsuOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiShKeisanShiireKamotsuOutputHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiShKeisanShiireKamotsuOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiShKeisanShiireKamotsuOutputHeaderRowChanged(Me, New C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiShKeisanShiireKamotsuOutputHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiShKeisanShiireKamotsuOutputHeaderRowChanging(Me, New C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiShKeisanShiireKamotsuOutputHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiShKeisanShiireKamotsuOutputHeaderRowDeleted(Me, New C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiShKeisanShiireKamotsuOutputHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiShKeisanShiireKamotsuOutputHeaderRowDeleting(Me, New C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEvent(CType(e.Row,C_ZaiShKeisanShiireKamotsuOutputHeaderRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiShKeisanShiireKamotsuOutputHeaderRow(ByVal row As C_ZaiShKeisanShiireKamotsuOutputHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiShKeisanShiireKamotsuOutputHeaderData = New CZaiShKeisanShiireKamotsuOutputHeaderData()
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
            attribute2.FixedValue = "C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable"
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
    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiShKeisanShiireKamotsuOutputHeader As C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader = CType(Me.Table,C_ZaiShKeisanShiireKamotsuOutputHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiCode() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiCode() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiCodeColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'KomonsakiCode' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiName() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'KomonsakiName' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromGengo() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromGengoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromGengo() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromGengoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'FromGengo' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromGengoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromYear() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromYear() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromYearColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'FromYear' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromMonth() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromMonth() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromMonthColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'FromMonth' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromDay() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromDay() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromDayColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'FromDay' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToGengo() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToGengoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToGengo() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToGengoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ToGengo' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToGengoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToYear() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToYear() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToYearColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ToYear' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToMonth() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToMonth() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToMonthColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ToMonth' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToDay() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToDay() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToDayColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ToDay' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ZeinukiTorihikiKazeiGok"& _ 
                            "ei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ZeikomiTorihikiKazeiGok"& _ 
                            "ei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ShohizeiKazeiGokei' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiHiKaazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiHiKaazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiHiKaazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiHiKaazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiHiKaazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ZeinukiTorihikiHiKaazei"& _ 
                            "Gokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiHiKaazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiHiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiHiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiHiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiHiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ZeikomiTorihikiHiKazeiG"& _ 
                            "okei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiHiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiHiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiHiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiHiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ShohizeiHiKazeiGokei' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiHiKaazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiHiKaazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiHiKaazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiHiKaazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiHiKaazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ZeinukiTorihikiKazeiHiKa"& _ 
                            "azeiGokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiHiKaazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKazeiHiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiHiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKazeiHiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiHiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ZeikomiTorihikiKazeiHiKa"& _ 
                            "zeiGokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKazeiHiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiHiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKazeiHiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiHiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ShohizeiKazeiHiKazeiGok"& _ 
                            "ei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ShiharaiTaikagakuKazeiGo"& _ 
                            "kei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ShohizeigakuKazeiGokei' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuHiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuHiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuHiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuHiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ShiharaiTaikagakuHiKazei"& _ 
                            "Gokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuHiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuHiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuHiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuHiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ShohizeigakuHiKazeiGokei"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuKazeiHiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiHiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuKazeiHiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiHiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ShiharaiTaikagakuKazeiH"& _ 
                            "iKazeiGokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiHiKazeiGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiHiKazeiGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiHiKazeiGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiHiKazeiGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ShohizeigakuKazeiHiKazei"& _ 
                            "Gokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiHiKazeiGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShohizeigakuGokei() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KojoShohizeigakuGokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KojoShohizeigakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShohizeigakuGokei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KojoShohizeigakuGokeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'KojoShohizeigakuGokei' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KojoShohizeigakuGokeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShirekojoAnbun() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShirekojoAnbunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShirekojoAnbunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShirekojoAnbun() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShirekojoAnbunColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'ShirekojoAnbun' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShirekojoAnbunColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageWariai() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageWariai() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageWariaiColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'KazeiUriageWariai' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageRitsu() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageRitsuColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputHeader' にある列 'KazeiUriageRitsu' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiCodeNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiNameNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KomonsakiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromGengoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromGengoNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromYearNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromMonthNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromDayNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.FromDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToGengoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToGengoNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToYearNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToYearColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToYearNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToYearColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToMonthNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToMonthColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToMonthNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToMonthColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToDayNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToDayColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToDayNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ToDayColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiHiKaazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiHiKaazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiHiKaazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiHiKaazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiHiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiHiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiHiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiHiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiHiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiHiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiHiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiHiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeinukiTorihikiKazeiHiKaazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiHiKaazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeinukiTorihikiKazeiHiKaazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeinukiTorihikiKazeiHiKaazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeikomiTorihikiKazeiHiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiHiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeikomiTorihikiKazeiHiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ZeikomiTorihikiKazeiHiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiKazeiHiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiHiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiKazeiHiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeiKazeiHiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiTaikagakuKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiTaikagakuKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiTaikagakuHiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuHiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiTaikagakuHiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuHiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuHiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuHiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuHiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuHiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiTaikagakuKazeiHiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiHiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiTaikagakuKazeiHiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShiharaiTaikagakuKazeiHiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuKazeiHiKazeiGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiHiKazeiGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuKazeiHiKazeiGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShohizeigakuKazeiHiKazeiGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoShohizeigakuGokeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KojoShohizeigakuGokeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoShohizeigakuGokeiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KojoShohizeigakuGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShirekojoAnbunNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShirekojoAnbunColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShirekojoAnbunNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.ShirekojoAnbunColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageWariaiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageWariaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageWariaiNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageWariaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiUriageRitsuNull()
            Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputHeader.KazeiUriageRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiShKeisanShiireKamotsuOutputHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiShKeisanShiireKamotsuOutputHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiShKeisanShiireKamotsuOutputHeaderRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiShKeisanShiireKamotsuOutputHeaderRowChangeEvent)
End Class
