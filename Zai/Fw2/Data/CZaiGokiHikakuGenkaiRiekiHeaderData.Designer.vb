'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiGokiHikakuGenkaiRiekiHeaderData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiGokiHikakuGenkaiRiekiHeaderData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiGokiHikakuGenkaiRiekiHeaderData"
    
    Private tableC_ZaiGokiHikakuGenkaiRiekiHeader As C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable
    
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
            If (Not (ds.Tables("C_ZaiGokiHikakuGenkaiRiekiHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable(ds.Tables("C_ZaiGokiHikakuGenkaiRiekiHeader")))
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
    Public ReadOnly Property C_ZaiGokiHikakuGenkaiRiekiHeader() As C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable
        Get
            Return Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader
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
        Dim cln As CZaiGokiHikakuGenkaiRiekiHeaderData = CType(MyBase.Clone,CZaiGokiHikakuGenkaiRiekiHeaderData)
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
            If (Not (ds.Tables("C_ZaiGokiHikakuGenkaiRiekiHeader")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable(ds.Tables("C_ZaiGokiHikakuGenkaiRiekiHeader")))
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
        Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader = CType(MyBase.Tables("C_ZaiGokiHikakuGenkaiRiekiHeader"),C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader) Is Nothing) Then
                Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiGokiHikakuGenkaiRiekiHeaderData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader = New C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiGokiHikakuGenkaiRiekiHeader() As Boolean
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
        Dim ds As CZaiGokiHikakuGenkaiRiekiHeaderData = New CZaiGokiHikakuGenkaiRiekiHeaderData()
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
    Public Delegate Sub C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiGokiHikakuGenkaiRiekiHeaderRow)
        
        Private columnKomonsakiID As Global.System.Data.DataColumn
        
        Private columnKomonsakiName As Global.System.Data.DataColumn
        
        Private columnTeishutsuGengo As Global.System.Data.DataColumn
        
        Private columnTeishutsuNen As Global.System.Data.DataColumn
        
        Private columnTeishutsuTsuki As Global.System.Data.DataColumn
        
        Private columnKeiKbn As Global.System.Data.DataColumn
        
        Private columnGyoTitleEra1 As Global.System.Data.DataColumn
        
        Private columnGyoTitleNen1 As Global.System.Data.DataColumn
        
        Private columnGyoTitleTsuki1 As Global.System.Data.DataColumn
        
        Private columnGyoTitle1 As Global.System.Data.DataColumn
        
        Private columnGyoTitleEra2 As Global.System.Data.DataColumn
        
        Private columnGyoTitleNen2 As Global.System.Data.DataColumn
        
        Private columnGyoTitleTsuki2 As Global.System.Data.DataColumn
        
        Private columnGyoTitle2 As Global.System.Data.DataColumn
        
        Private columnGyoTitleEra3 As Global.System.Data.DataColumn
        
        Private columnGyoTitleNen3 As Global.System.Data.DataColumn
        
        Private columnGyoTitleTsuki3 As Global.System.Data.DataColumn
        
        Private columnGyoTitle3 As Global.System.Data.DataColumn
        
        Private columnGyoTitleEra4 As Global.System.Data.DataColumn
        
        Private columnGyoTitleNen4 As Global.System.Data.DataColumn
        
        Private columnGyoTitleTsuki4 As Global.System.Data.DataColumn
        
        Private columnGyoTitle4 As Global.System.Data.DataColumn
        
        Private columnGyoTitleEra5 As Global.System.Data.DataColumn
        
        Private columnGyoTitleNen5 As Global.System.Data.DataColumn
        
        Private columnGyoTitleTsuki5 As Global.System.Data.DataColumn
        
        Private columnGyoTitle5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiGokiHikakuGenkaiRiekiHeader"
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
        Public ReadOnly Property KomonsakiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiID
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
        Public ReadOnly Property TeishutsuGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuGengo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleEra1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleEra1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleNen1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleNen1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleTsuki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleTsuki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitle1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitle1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleEra2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleEra2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleNen2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleNen2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleTsuki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleTsuki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitle2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitle2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleEra3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleEra3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleNen3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleNen3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleTsuki3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleTsuki3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitle3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitle3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleEra4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleEra4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleNen4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleNen4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleTsuki4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleTsuki4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitle4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitle4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleEra5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleEra5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleNen5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleNen5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitleTsuki5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitleTsuki5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoTitle5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoTitle5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiGokiHikakuGenkaiRiekiHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiGokiHikakuGenkaiRiekiHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokiHikakuGenkaiRiekiHeaderRowChanging As C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokiHikakuGenkaiRiekiHeaderRowChanged As C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokiHikakuGenkaiRiekiHeaderRowDeleting As C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiGokiHikakuGenkaiRiekiHeaderRowDeleted As C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiGokiHikakuGenkaiRiekiHeaderRow(ByVal row As C_ZaiGokiHikakuGenkaiRiekiHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiGokiHikakuGenkaiRiekiHeaderRow( _
                    ByVal KomonsakiID As String,  _
                    ByVal KomonsakiName As String,  _
                    ByVal TeishutsuGengo As String,  _
                    ByVal TeishutsuNen As Integer,  _
                    ByVal TeishutsuTsuki As Integer,  _
                    ByVal KeiKbn As String,  _
                    ByVal GyoTitleEra1 As String,  _
                    ByVal GyoTitleNen1 As Integer,  _
                    ByVal GyoTitleTsuki1 As Integer,  _
                    ByVal GyoTitle1 As String,  _
                    ByVal GyoTitleEra2 As String,  _
                    ByVal GyoTitleNen2 As Integer,  _
                    ByVal GyoTitleTsuki2 As Integer,  _
                    ByVal GyoTitle2 As String,  _
                    ByVal GyoTitleEra3 As String,  _
                    ByVal GyoTitleNen3 As Integer,  _
                    ByVal GyoTitleTsuki3 As Integer,  _
                    ByVal GyoTitle3 As String,  _
                    ByVal GyoTitleEra4 As String,  _
                    ByVal GyoTitleNen4 As Integer,  _
                    ByVal GyoTitleTsuki4 As Integer,  _
                    ByVal GyoTitle4 As String,  _
                    ByVal GyoTitleEra5 As String,  _
                    ByVal GyoTitleNen5 As Integer,  _
                    ByVal GyoTitleTsuki5 As Integer,  _
                    ByVal GyoTitle5 As String) As C_ZaiGokiHikakuGenkaiRiekiHeaderRow
            Dim rowC_ZaiGokiHikakuGenkaiRiekiHeaderRow As C_ZaiGokiHikakuGenkaiRiekiHeaderRow = CType(Me.NewRow,C_ZaiGokiHikakuGenkaiRiekiHeaderRow)
            Dim columnValuesArray() As Object = New Object() {KomonsakiID, KomonsakiName, TeishutsuGengo, TeishutsuNen, TeishutsuTsuki, KeiKbn, GyoTitleEra1, GyoTitleNen1, GyoTitleTsuki1, GyoTitle1, GyoTitleEra2, GyoTitleNen2, GyoTitleTsuki2, GyoTitle2, GyoTitleEra3, GyoTitleNen3, GyoTitleTsuki3, GyoTitle3, GyoTitleEra4, GyoTitleNen4, GyoTitleTsuki4, GyoTitle4, GyoTitleEra5, GyoTitleNen5, GyoTitleTsuki5, GyoTitle5}
            rowC_ZaiGokiHikakuGenkaiRiekiHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiGokiHikakuGenkaiRiekiHeaderRow)
            Return rowC_ZaiGokiHikakuGenkaiRiekiHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable = CType(MyBase.Clone,C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKomonsakiID = MyBase.Columns("KomonsakiID")
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnTeishutsuGengo = MyBase.Columns("TeishutsuGengo")
            Me.columnTeishutsuNen = MyBase.Columns("TeishutsuNen")
            Me.columnTeishutsuTsuki = MyBase.Columns("TeishutsuTsuki")
            Me.columnKeiKbn = MyBase.Columns("KeiKbn")
            Me.columnGyoTitleEra1 = MyBase.Columns("GyoTitleEra1")
            Me.columnGyoTitleNen1 = MyBase.Columns("GyoTitleNen1")
            Me.columnGyoTitleTsuki1 = MyBase.Columns("GyoTitleTsuki1")
            Me.columnGyoTitle1 = MyBase.Columns("GyoTitle1")
            Me.columnGyoTitleEra2 = MyBase.Columns("GyoTitleEra2")
            Me.columnGyoTitleNen2 = MyBase.Columns("GyoTitleNen2")
            Me.columnGyoTitleTsuki2 = MyBase.Columns("GyoTitleTsuki2")
            Me.columnGyoTitle2 = MyBase.Columns("GyoTitle2")
            Me.columnGyoTitleEra3 = MyBase.Columns("GyoTitleEra3")
            Me.columnGyoTitleNen3 = MyBase.Columns("GyoTitleNen3")
            Me.columnGyoTitleTsuki3 = MyBase.Columns("GyoTitleTsuki3")
            Me.columnGyoTitle3 = MyBase.Columns("GyoTitle3")
            Me.columnGyoTitleEra4 = MyBase.Columns("GyoTitleEra4")
            Me.columnGyoTitleNen4 = MyBase.Columns("GyoTitleNen4")
            Me.columnGyoTitleTsuki4 = MyBase.Columns("GyoTitleTsuki4")
            Me.columnGyoTitle4 = MyBase.Columns("GyoTitle4")
            Me.columnGyoTitleEra5 = MyBase.Columns("GyoTitleEra5")
            Me.columnGyoTitleNen5 = MyBase.Columns("GyoTitleNen5")
            Me.columnGyoTitleTsuki5 = MyBase.Columns("GyoTitleTsuki5")
            Me.columnGyoTitle5 = MyBase.Columns("GyoTitle5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKomonsakiID = New Global.System.Data.DataColumn("KomonsakiID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiID)
            Me.columnKomonsakiName = New Global.System.Data.DataColumn("KomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiName)
            Me.columnTeishutsuGengo = New Global.System.Data.DataColumn("TeishutsuGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuGengo)
            Me.columnTeishutsuNen = New Global.System.Data.DataColumn("TeishutsuNen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuNen)
            Me.columnTeishutsuTsuki = New Global.System.Data.DataColumn("TeishutsuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsuTsuki)
            Me.columnKeiKbn = New Global.System.Data.DataColumn("KeiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiKbn)
            Me.columnGyoTitleEra1 = New Global.System.Data.DataColumn("GyoTitleEra1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleEra1)
            Me.columnGyoTitleNen1 = New Global.System.Data.DataColumn("GyoTitleNen1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleNen1)
            Me.columnGyoTitleTsuki1 = New Global.System.Data.DataColumn("GyoTitleTsuki1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleTsuki1)
            Me.columnGyoTitle1 = New Global.System.Data.DataColumn("GyoTitle1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitle1)
            Me.columnGyoTitleEra2 = New Global.System.Data.DataColumn("GyoTitleEra2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleEra2)
            Me.columnGyoTitleNen2 = New Global.System.Data.DataColumn("GyoTitleNen2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleNen2)
            Me.columnGyoTitleTsuki2 = New Global.System.Data.DataColumn("GyoTitleTsuki2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleTsuki2)
            Me.columnGyoTitle2 = New Global.System.Data.DataColumn("GyoTitle2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitle2)
            Me.columnGyoTitleEra3 = New Global.System.Data.DataColumn("GyoTitleEra3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleEra3)
            Me.columnGyoTitleNen3 = New Global.System.Data.DataColumn("GyoTitleNen3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleNen3)
            Me.columnGyoTitleTsuki3 = New Global.System.Data.DataColumn("GyoTitleTsuki3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleTsuki3)
            Me.columnGyoTitle3 = New Global.System.Data.DataColumn("GyoTitle3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitle3)
            Me.columnGyoTitleEra4 = New Global.System.Data.DataColumn("GyoTitleEra4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleEra4)
            Me.columnGyoTitleNen4 = New Global.System.Data.DataColumn("GyoTitleNen4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleNen4)
            Me.columnGyoTitleTsuki4 = New Global.System.Data.DataColumn("GyoTitleTsuki4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleTsuki4)
            Me.columnGyoTitle4 = New Global.System.Data.DataColumn("GyoTitle4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitle4)
            Me.columnGyoTitleEra5 = New Global.System.Data.DataColumn("GyoTitleEra5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleEra5)
            Me.columnGyoTitleNen5 = New Global.System.Data.DataColumn("GyoTitleNen5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleNen5)
            Me.columnGyoTitleTsuki5 = New Global.System.Data.DataColumn("GyoTitleTsuki5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitleTsuki5)
            Me.columnGyoTitle5 = New Global.System.Data.DataColumn("GyoTitle5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoTitle5)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiGokiHikakuGenkaiRiekiHeaderRow() As C_ZaiGokiHikakuGenkaiRiekiHeaderRow
            Return CType(Me.NewRow,C_ZaiGokiHikakuGenkaiRiekiHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiGokiHikakuGenkaiRiekiHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiGokiHikakuGenkaiRiekiHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokiHikakuGenkaiRiekiHeaderRowChanged(Me, New C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEvent(CType(e.Row,C_ZaiGokiHikakuGenkaiRiekiHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokiHikakuGenkaiRiekiHeaderRowChanging(Me, New C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEvent(CType(e.Row,C_ZaiGokiHikakuGenkaiRiekiHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiGokiHikakuGenkaiRiekiHeaderRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokiHikakuGenkaiRiekiHeaderRowDeleted(Me, New C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEvent(CType(e.Row,C_ZaiGokiHikakuGenkaiRiekiHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiGokiHikakuGenkaiRiekiHeaderRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokiHikakuGenkaiRiekiHeaderRowDeleting(Me, New C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEvent(CType(e.Row,C_ZaiGokiHikakuGenkaiRiekiHeaderRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiGokiHikakuGenkaiRiekiHeaderRow(ByVal row As C_ZaiGokiHikakuGenkaiRiekiHeaderRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiGokiHikakuGenkaiRiekiHeaderData = New CZaiGokiHikakuGenkaiRiekiHeaderData()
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
            attribute2.FixedValue = "C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiGokiHikakuGenkaiRiekiHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiGokiHikakuGenkaiRiekiHeader As C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader = CType(Me.Table,C_ZaiGokiHikakuGenkaiRiekiHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiID() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'KomonsakiID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKomonsakiName() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'KomonsakiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuGengo() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuGengo() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'TeishutsuGengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuNen() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuNen() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'TeishutsuNen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuTsuki() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'TeishutsuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'KeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleEra1() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleEra1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleEra1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleNen1() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleNen1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleNen1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleTsuki1() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleTsuki1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleTsuki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitle1() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitle1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitle1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleEra2() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleEra2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleEra2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleNen2() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleNen2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleNen2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleTsuki2() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleTsuki2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleTsuki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitle2() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitle2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitle2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleEra3() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleEra3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleEra3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleNen3() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleNen3() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleNen3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleTsuki3() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleTsuki3() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleTsuki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitle3() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitle3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitle3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleEra4() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleEra4() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleEra4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleNen4() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleNen4() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleNen4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleTsuki4() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleTsuki4() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleTsuki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitle4() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitle4() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitle4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleEra5() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleEra5() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleEra5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleNen5() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleNen5() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleNen5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitleTsuki5() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitleTsuki5() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitleTsuki5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoTitle5() As Object
            Get
                Return Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoTitle5() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokiHikakuGenkaiRiekiHeader' にある列 'GyoTitle5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiIDNull()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiNameNull()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KomonsakiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuGengoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuGengoNull()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuNenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuNenNull()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuTsukiNull()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.TeishutsuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeiKbnNull()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.KeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleEra1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleEra1Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleNen1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleNen1Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleTsuki1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleTsuki1Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitle1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitle1Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleEra2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleEra2Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleNen2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleNen2Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleTsuki2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleTsuki2Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitle2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitle2Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleEra3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleEra3Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleNen3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleNen3Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleTsuki3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleTsuki3Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitle3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitle3Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleEra4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleEra4Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleNen4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleNen4Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleTsuki4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleTsuki4Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitle4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitle4Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleEra5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleEra5Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleEra5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleNen5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleNen5Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleNen5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitleTsuki5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitleTsuki5Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitleTsuki5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoTitle5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoTitle5Null()
            Me(Me.tableC_ZaiGokiHikakuGenkaiRiekiHeader.GyoTitle5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiGokiHikakuGenkaiRiekiHeaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiGokiHikakuGenkaiRiekiHeaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiGokiHikakuGenkaiRiekiHeaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiGokiHikakuGenkaiRiekiHeaderRow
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
