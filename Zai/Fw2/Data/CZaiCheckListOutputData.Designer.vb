Imports Jalnorex.Ixvorio.Framework.Library

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCheckListOutputData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiCheckListOutputData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCheckListOutputData"
    
    Private tableC_ZaiCheckListOutput As C_ZaiCheckListOutputDataTable
    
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
            If (Not (ds.Tables("C_ZaiCheckListOutput")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCheckListOutputDataTable(ds.Tables("C_ZaiCheckListOutput")))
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
    Public ReadOnly Property C_ZaiCheckListOutput() As C_ZaiCheckListOutputDataTable
        Get
            Return Me.tableC_ZaiCheckListOutput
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
        Dim cln As CZaiCheckListOutputData = CType(MyBase.Clone,CZaiCheckListOutputData)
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
            If (Not (ds.Tables("C_ZaiCheckListOutput")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCheckListOutputDataTable(ds.Tables("C_ZaiCheckListOutput")))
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
        Me.tableC_ZaiCheckListOutput = CType(MyBase.Tables("C_ZaiCheckListOutput"),C_ZaiCheckListOutputDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiCheckListOutput) Is Nothing) Then
                Me.tableC_ZaiCheckListOutput.InitVars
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
        Me.tableC_ZaiCheckListOutput = New C_ZaiCheckListOutputDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiCheckListOutput)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiCheckListOutput() As Boolean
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
        Dim ds As CZaiCheckListOutputData = New CZaiCheckListOutputData()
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
    Public Delegate Sub C_ZaiCheckListOutputRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCheckListOutputRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiCheckListOutputDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiCheckListOutputRow)
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnKiKbn As Global.System.Data.DataColumn
        
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnDenpyoDateGGG As Global.System.Data.DataColumn
        
        Private columnDenpyoDateYY As Global.System.Data.DataColumn
        
        Private columnDenpyoDateMM As Global.System.Data.DataColumn
        
        Private columnActionKbnName As Global.System.Data.DataColumn
        
        Private columnInputSortNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        Private columnKariKamokuCode As Global.System.Data.DataColumn
        
        Private columnKariKamokuName As Global.System.Data.DataColumn
        
        Private columnKariHojoCode As Global.System.Data.DataColumn
        
        Private columnKariHojoName As Global.System.Data.DataColumn
        
        Private columnKariKamokuCode1 As Global.System.Data.DataColumn
        
        Private columnKariKamokuName1 As Global.System.Data.DataColumn
        
        Private columnKariBumonCode As Global.System.Data.DataColumn
        
        Private columnKariInputKbnName As Global.System.Data.DataColumn
        
        Private columnKariZeiritsu As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuName As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCode As Global.System.Data.DataColumn
        
        Private columnKashiKamokuName As Global.System.Data.DataColumn
        
        Private columnKashiHojoCode As Global.System.Data.DataColumn
        
        Private columnKashiHojoName As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCode1 As Global.System.Data.DataColumn
        
        Private columnKashiKamokuName1 As Global.System.Data.DataColumn
        
        Private columnKashiBumonCode As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnName As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsu As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuName As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKingaku As Global.System.Data.DataColumn
        
        Private columnKingakuU As Global.System.Data.DataColumn
        
        Private columnShohizeigaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        Private columnInvoceAddName As Global.System.Data.DataColumn
        
        Private columnKessanKbnName As Global.System.Data.DataColumn
        
        Private columnNaibuTorihikiKbnName As Global.System.Data.DataColumn
        
        Private columnFusenColorKbnName As Global.System.Data.DataColumn
        
        Private columnKakuninMarkName As Global.System.Data.DataColumn
        
        Private columnDeleteKbnName As Global.System.Data.DataColumn
        
        Private columnFusenText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiCheckListOutput"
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
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiKbn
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
        Public ReadOnly Property DenpyoDateGGGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDateGGG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoDateYYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDateYY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoDateMMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDateMM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InputSortNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputSortNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuCode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuCode1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariBumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariBumonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariInputKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariInputKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariZeiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariZeiritsuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariZeiritsuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariSeikyuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuCode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuCode1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiBumonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiBumonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingakuU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InvoceAddNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoceAddName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuTorihikiKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuTorihikiKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenColorKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenColorKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuninMarkNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuninMarkName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeleteKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteKbnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenText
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiCheckListOutputRow
            Get
                Return CType(Me.Rows(index),C_ZaiCheckListOutputRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCheckListOutputRowChanging As C_ZaiCheckListOutputRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCheckListOutputRowChanged As C_ZaiCheckListOutputRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCheckListOutputRowDeleting As C_ZaiCheckListOutputRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCheckListOutputRowDeleted As C_ZaiCheckListOutputRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiCheckListOutputRow(ByVal row As C_ZaiCheckListOutputRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiCheckListOutputRow( _
                    ByVal SerialNumber As Integer,  _
                    ByVal KiKbn As String,  _
                    ByVal Tsukisu As Integer,  _
                    ByVal DenpyoDateGGG As String,  _
                    ByVal DenpyoDateYY As Integer,  _
                    ByVal DenpyoDateMM As Integer,  _
                    ByVal ActionKbnName As String,  _
                    ByVal InputSortNumber As Integer,  _
                    ByVal DenpyoNumber As Integer,  _
                    ByVal DenpyoDate As String,  _
                    ByVal KariKamokuCode As Integer,  _
                    ByVal KariKamokuName As String,  _
                    ByVal KariHojoCode As String,  _
                    ByVal KariHojoName As String,  _
                    ByVal KariKamokuCode1 As Integer,  _
                    ByVal KariKamokuName1 As String,  _
                    ByVal KariBumonCode As String,  _
                    ByVal KariInputKbnName As String,  _
                    ByVal KariZeiritsu As Decimal,  _
                    ByVal KariZeiritsuName As String,  _
                    ByVal KariKazeiKbn As Integer,  _
                    ByVal KariSeikyuKbnName As String,  _
                    ByVal KashiKamokuCode As Integer,  _
                    ByVal KashiKamokuName As String,  _
                    ByVal KashiHojoCode As String,  _
                    ByVal KashiHojoName As String,  _
                    ByVal KashiKamokuCode1 As Integer,  _
                    ByVal KashiKamokuName1 As String,  _
                    ByVal KashiBumonCode As String,  _
                    ByVal KashiInputKbnName As String,  _
                    ByVal KashiZeiritsu As Decimal,  _
                    ByVal KashiZeiritsuName As String,  _
                    ByVal KashiKazeiKbn As Integer,  _
                    ByVal KashiSeikyuKbnName As String,  _
                    ByVal Kingaku As Decimal,  _
                    ByVal KingakuU As Decimal,  _
                    ByVal Shohizeigaku As Decimal,  _
                    ByVal Tekiyo As String,  _
                    ByVal TokureiName As String,  _
                    ByVal InvoceAddName As String,  _
                    ByVal KessanKbnName As String,  _
                    ByVal NaibuTorihikiKbnName As String,  _
                    ByVal FusenColorKbnName As String,  _
                    ByVal KakuninMarkName As String,  _
                    ByVal DeleteKbnName As String,  _
                    ByVal FusenText As String) As C_ZaiCheckListOutputRow
            Dim rowC_ZaiCheckListOutputRow As C_ZaiCheckListOutputRow = CType(Me.NewRow,C_ZaiCheckListOutputRow)
            Dim columnValuesArray() As Object = New Object() {SerialNumber, KiKbn, Tsukisu, DenpyoDateGGG, DenpyoDateYY, DenpyoDateMM, ActionKbnName, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuCode, KariKamokuName, KariHojoCode, KariHojoName, KariKamokuCode1, KariKamokuName1, KariBumonCode, KariInputKbnName, KariZeiritsu, KariZeiritsuName, KariKazeiKbn, KariSeikyuKbnName, KashiKamokuCode, KashiKamokuName, KashiHojoCode, KashiHojoName, KashiKamokuCode1, KashiKamokuName1, KashiBumonCode, KashiInputKbnName, KashiZeiritsu, KashiZeiritsuName, KashiKazeiKbn, KashiSeikyuKbnName, Kingaku, KingakuU, Shohizeigaku, Tekiyo, TokureiName, InvoceAddName, KessanKbnName, NaibuTorihikiKbnName, FusenColorKbnName, KakuninMarkName, DeleteKbnName, FusenText}
            rowC_ZaiCheckListOutputRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiCheckListOutputRow)
            Return rowC_ZaiCheckListOutputRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySerialNumber(ByVal SerialNumber As Integer) As C_ZaiCheckListOutputRow
            Return CType(Me.Rows.Find(New Object() {SerialNumber}),C_ZaiCheckListOutputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiCheckListOutputDataTable = CType(MyBase.Clone,C_ZaiCheckListOutputDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiCheckListOutputDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnKiKbn = MyBase.Columns("KiKbn")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnDenpyoDateGGG = MyBase.Columns("DenpyoDateGGG")
            Me.columnDenpyoDateYY = MyBase.Columns("DenpyoDateYY")
            Me.columnDenpyoDateMM = MyBase.Columns("DenpyoDateMM")
            Me.columnActionKbnName = MyBase.Columns("ActionKbnName")
            Me.columnInputSortNumber = MyBase.Columns("InputSortNumber")
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnKariKamokuCode = MyBase.Columns("KariKamokuCode")
            Me.columnKariKamokuName = MyBase.Columns("KariKamokuName")
            Me.columnKariHojoCode = MyBase.Columns("KariHojoCode")
            Me.columnKariHojoName = MyBase.Columns("KariHojoName")
            Me.columnKariKamokuCode1 = MyBase.Columns("KariKamokuCode1")
            Me.columnKariKamokuName1 = MyBase.Columns("KariKamokuName1")
            Me.columnKariBumonCode = MyBase.Columns("KariBumonCode")
            Me.columnKariInputKbnName = MyBase.Columns("KariInputKbnName")
            Me.columnKariZeiritsu = MyBase.Columns("KariZeiritsu")
            Me.columnKariZeiritsuName = MyBase.Columns("KariZeiritsuName")
            Me.columnKariKazeiKbn = MyBase.Columns("KariKazeiKbn")
            Me.columnKariSeikyuKbnName = MyBase.Columns("KariSeikyuKbnName")
            Me.columnKashiKamokuCode = MyBase.Columns("KashiKamokuCode")
            Me.columnKashiKamokuName = MyBase.Columns("KashiKamokuName")
            Me.columnKashiHojoCode = MyBase.Columns("KashiHojoCode")
            Me.columnKashiHojoName = MyBase.Columns("KashiHojoName")
            Me.columnKashiKamokuCode1 = MyBase.Columns("KashiKamokuCode1")
            Me.columnKashiKamokuName1 = MyBase.Columns("KashiKamokuName1")
            Me.columnKashiBumonCode = MyBase.Columns("KashiBumonCode")
            Me.columnKashiInputKbnName = MyBase.Columns("KashiInputKbnName")
            Me.columnKashiZeiritsu = MyBase.Columns("KashiZeiritsu")
            Me.columnKashiZeiritsuName = MyBase.Columns("KashiZeiritsuName")
            Me.columnKashiKazeiKbn = MyBase.Columns("KashiKazeiKbn")
            Me.columnKashiSeikyuKbnName = MyBase.Columns("KashiSeikyuKbnName")
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnKingakuU = MyBase.Columns("KingakuU")
            Me.columnShohizeigaku = MyBase.Columns("Shohizeigaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnInvoceAddName = MyBase.Columns("InvoceAddName")
            Me.columnKessanKbnName = MyBase.Columns("KessanKbnName")
            Me.columnNaibuTorihikiKbnName = MyBase.Columns("NaibuTorihikiKbnName")
            Me.columnFusenColorKbnName = MyBase.Columns("FusenColorKbnName")
            Me.columnKakuninMarkName = MyBase.Columns("KakuninMarkName")
            Me.columnDeleteKbnName = MyBase.Columns("DeleteKbnName")
            Me.columnFusenText = MyBase.Columns("FusenText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnKiKbn = New Global.System.Data.DataColumn("KiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiKbn)
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnDenpyoDateGGG = New Global.System.Data.DataColumn("DenpyoDateGGG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDateGGG)
            Me.columnDenpyoDateYY = New Global.System.Data.DataColumn("DenpyoDateYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDateYY)
            Me.columnDenpyoDateMM = New Global.System.Data.DataColumn("DenpyoDateMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDateMM)
            Me.columnActionKbnName = New Global.System.Data.DataColumn("ActionKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKbnName)
            Me.columnInputSortNumber = New Global.System.Data.DataColumn("InputSortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputSortNumber)
            Me.columnDenpyoNumber = New Global.System.Data.DataColumn("DenpyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumber)
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            Me.columnKariKamokuCode = New Global.System.Data.DataColumn("KariKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuCode)
            Me.columnKariKamokuName = New Global.System.Data.DataColumn("KariKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuName)
            Me.columnKariHojoCode = New Global.System.Data.DataColumn("KariHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoCode)
            Me.columnKariHojoName = New Global.System.Data.DataColumn("KariHojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoName)
            Me.columnKariKamokuCode1 = New Global.System.Data.DataColumn("KariKamokuCode1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuCode1)
            Me.columnKariKamokuName1 = New Global.System.Data.DataColumn("KariKamokuName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuName1)
            Me.columnKariBumonCode = New Global.System.Data.DataColumn("KariBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonCode)
            Me.columnKariInputKbnName = New Global.System.Data.DataColumn("KariInputKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbnName)
            Me.columnKariZeiritsu = New Global.System.Data.DataColumn("KariZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsu)
            Me.columnKariZeiritsuName = New Global.System.Data.DataColumn("KariZeiritsuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsuName)
            Me.columnKariKazeiKbn = New Global.System.Data.DataColumn("KariKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbn)
            Me.columnKariSeikyuKbnName = New Global.System.Data.DataColumn("KariSeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbnName)
            Me.columnKashiKamokuCode = New Global.System.Data.DataColumn("KashiKamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuCode)
            Me.columnKashiKamokuName = New Global.System.Data.DataColumn("KashiKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuName)
            Me.columnKashiHojoCode = New Global.System.Data.DataColumn("KashiHojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoCode)
            Me.columnKashiHojoName = New Global.System.Data.DataColumn("KashiHojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoName)
            Me.columnKashiKamokuCode1 = New Global.System.Data.DataColumn("KashiKamokuCode1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuCode1)
            Me.columnKashiKamokuName1 = New Global.System.Data.DataColumn("KashiKamokuName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuName1)
            Me.columnKashiBumonCode = New Global.System.Data.DataColumn("KashiBumonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonCode)
            Me.columnKashiInputKbnName = New Global.System.Data.DataColumn("KashiInputKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbnName)
            Me.columnKashiZeiritsu = New Global.System.Data.DataColumn("KashiZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsu)
            Me.columnKashiZeiritsuName = New Global.System.Data.DataColumn("KashiZeiritsuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsuName)
            Me.columnKashiKazeiKbn = New Global.System.Data.DataColumn("KashiKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbn)
            Me.columnKashiSeikyuKbnName = New Global.System.Data.DataColumn("KashiSeikyuKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnName)
            Me.columnKingaku = New Global.System.Data.DataColumn("Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.columnKingakuU = New Global.System.Data.DataColumn("KingakuU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingakuU)
            Me.columnShohizeigaku = New Global.System.Data.DataColumn("Shohizeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnTokureiName = New Global.System.Data.DataColumn("TokureiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiName)
            Me.columnInvoceAddName = New Global.System.Data.DataColumn("InvoceAddName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoceAddName)
            Me.columnKessanKbnName = New Global.System.Data.DataColumn("KessanKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbnName)
            Me.columnNaibuTorihikiKbnName = New Global.System.Data.DataColumn("NaibuTorihikiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuTorihikiKbnName)
            Me.columnFusenColorKbnName = New Global.System.Data.DataColumn("FusenColorKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenColorKbnName)
            Me.columnKakuninMarkName = New Global.System.Data.DataColumn("KakuninMarkName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuninMarkName)
            Me.columnDeleteKbnName = New Global.System.Data.DataColumn("DeleteKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteKbnName)
            Me.columnFusenText = New Global.System.Data.DataColumn("FusenText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusenText)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerialNumber}, true))
            Me.columnSerialNumber.AllowDBNull = false
            Me.columnSerialNumber.Unique = true
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiCheckListOutputRow() As C_ZaiCheckListOutputRow
            Return CType(Me.NewRow,C_ZaiCheckListOutputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiCheckListOutputRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiCheckListOutputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCheckListOutputRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCheckListOutputRowChanged(Me, New C_ZaiCheckListOutputRowChangeEvent(CType(e.Row,C_ZaiCheckListOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCheckListOutputRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCheckListOutputRowChanging(Me, New C_ZaiCheckListOutputRowChangeEvent(CType(e.Row,C_ZaiCheckListOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCheckListOutputRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCheckListOutputRowDeleted(Me, New C_ZaiCheckListOutputRowChangeEvent(CType(e.Row,C_ZaiCheckListOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCheckListOutputRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCheckListOutputRowDeleting(Me, New C_ZaiCheckListOutputRowChangeEvent(CType(e.Row,C_ZaiCheckListOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiCheckListOutputRow(ByVal row As C_ZaiCheckListOutputRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCheckListOutputData = New CZaiCheckListOutputData()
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
            attribute2.FixedValue = "C_ZaiCheckListOutputDataTable"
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
    Public Class C_ZaiCheckListOutputRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiCheckListOutput As C_ZaiCheckListOutputDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCheckListOutput = CType(Me.Table,C_ZaiCheckListOutputDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.SerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SerialNumber() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.SerialNumberColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KiKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsukisu() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.TsukisuColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'Tsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDateGGG() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.DenpyoDateGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DenpyoDateGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoDateGGG() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.DenpyoDateGGGColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'DenpyoDateGGG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DenpyoDateGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDateYY() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.DenpyoDateYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DenpyoDateYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoDateYY() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.DenpyoDateYYColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'DenpyoDateYY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DenpyoDateYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDateMM() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.DenpyoDateMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DenpyoDateMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoDateMM() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.DenpyoDateMMColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'DenpyoDateMM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DenpyoDateMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NActionKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.ActionKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.ActionKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ActionKbnName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.ActionKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'ActionKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.ActionKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputSortNumber() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.InputSortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputSortNumber() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.InputSortNumberColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'InputSortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.DenpyoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoNumber() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.DenpyoNumberColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'DenpyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.DenpyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoDate() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.DenpyoDateColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCode() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.KariKamokuCodeColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KariKamokuNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoCode() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KariHojoCodeColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KariHojoNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode1() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariKamokuCode1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariKamokuCode1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCode1() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.KariKamokuCode1Column.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariKamokuCode1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariKamokuCode1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuName1() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariKamokuName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariKamokuName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuName1() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KariKamokuName1Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariKamokuName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariKamokuName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonCode() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KariBumonCodeColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KariInputKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsu() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiCheckListOutput.KariZeiritsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KariZeiritsuNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariZeiritsuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.KariKazeiKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KariSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KariSeikyuKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KariSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCode() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.KashiKamokuCodeColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KashiKamokuNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoCode() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KashiHojoCodeColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KashiHojoNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode1() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiKamokuCode1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiKamokuCode1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCode1() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.KashiKamokuCode1Column.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiKamokuCode1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiKamokuCode1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuName1() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiKamokuName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiKamokuName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuName1() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KashiKamokuName1Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiKamokuName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiKamokuName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonCode() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KashiBumonCodeColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KashiInputKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsu() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiCheckListOutput.KashiZeiritsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KashiZeiritsuNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiZeiritsuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiCheckListOutput.KashiKazeiKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KashiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KashiSeikyuKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KashiSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiCheckListOutput.KingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuU() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KingakuUColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KingakuUColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuU() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiCheckListOutput.KingakuUColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KingakuU' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KingakuUColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.ShohizeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.ShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizeigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiCheckListOutput.ShohizeigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'Shohizeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.ShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.TekiyoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.TokureiNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'TokureiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInvoceAddName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.InvoceAddNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.InvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InvoceAddName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.InvoceAddNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'InvoceAddName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.InvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KessanKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KessanKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKbnName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KessanKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KessanKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KessanKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuTorihikiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.NaibuTorihikiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.NaibuTorihikiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuTorihikiKbnName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.NaibuTorihikiKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'NaibuTorihikiKbnName' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.NaibuTorihikiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.FusenColorKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbnName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.FusenColorKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'FusenColorKbnName' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.KakuninMarkNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.KakuninMarkNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'KakuninMarkName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDeleteKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.DeleteKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DeleteKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DeleteKbnName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.DeleteKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'DeleteKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.DeleteKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenText() As Object
            Get
                Return Me(Me.tableC_ZaiCheckListOutput.FusenTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenText() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiCheckListOutput.FusenTextColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCheckListOutput' にある列 'FusenText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCheckListOutput.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKiKbnNull()
            Me(Me.tableC_ZaiCheckListOutput.KiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.TsukisuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukisuNull()
            Me(Me.tableC_ZaiCheckListOutput.TsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.DenpyoDateGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateGGGNull()
            Me(Me.tableC_ZaiCheckListOutput.DenpyoDateGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.DenpyoDateYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateYYNull()
            Me(Me.tableC_ZaiCheckListOutput.DenpyoDateYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.DenpyoDateMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateMMNull()
            Me(Me.tableC_ZaiCheckListOutput.DenpyoDateMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.ActionKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActionKbnNameNull()
            Me(Me.tableC_ZaiCheckListOutput.ActionKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputSortNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.InputSortNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputSortNumberNull()
            Me(Me.tableC_ZaiCheckListOutput.InputSortNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.DenpyoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoNumberNull()
            Me(Me.tableC_ZaiCheckListOutput.DenpyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.DenpyoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateNull()
            Me(Me.tableC_ZaiCheckListOutput.DenpyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuCodeNull()
            Me(Me.tableC_ZaiCheckListOutput.KariKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KariKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariHojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoCodeNull()
            Me(Me.tableC_ZaiCheckListOutput.KariHojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariHojoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KariHojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuCode1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariKamokuCode1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuCode1Null()
            Me(Me.tableC_ZaiCheckListOutput.KariKamokuCode1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuName1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariKamokuName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuName1Null()
            Me(Me.tableC_ZaiCheckListOutput.KariKamokuName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariBumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonCodeNull()
            Me(Me.tableC_ZaiCheckListOutput.KariBumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariInputKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KariInputKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariZeiritsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariZeiritsuNull()
            Me(Me.tableC_ZaiCheckListOutput.KariZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariZeiritsuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariZeiritsuNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KariZeiritsuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbnNull()
            Me(Me.tableC_ZaiCheckListOutput.KariKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KariSeikyuKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KariSeikyuKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuCodeNull()
            Me(Me.tableC_ZaiCheckListOutput.KashiKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KashiKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiHojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoCodeNull()
            Me(Me.tableC_ZaiCheckListOutput.KashiHojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiHojoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KashiHojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuCode1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiKamokuCode1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuCode1Null()
            Me(Me.tableC_ZaiCheckListOutput.KashiKamokuCode1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuName1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiKamokuName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuName1Null()
            Me(Me.tableC_ZaiCheckListOutput.KashiKamokuName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiBumonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonCodeNull()
            Me(Me.tableC_ZaiCheckListOutput.KashiBumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiInputKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiInputKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiInputKbnNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KashiInputKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiZeiritsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiZeiritsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiZeiritsuNull()
            Me(Me.tableC_ZaiCheckListOutput.KashiZeiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiZeiritsuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiZeiritsuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiZeiritsuNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KashiZeiritsuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiKbnNull()
            Me(Me.tableC_ZaiCheckListOutput.KashiKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KashiSeikyuKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KashiSeikyuKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuNull()
            Me(Me.tableC_ZaiCheckListOutput.KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuUNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KingakuUColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuUNull()
            Me(Me.tableC_ZaiCheckListOutput.KingakuUColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.ShohizeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuNull()
            Me(Me.tableC_ZaiCheckListOutput.ShohizeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.TekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoNull()
            Me(Me.tableC_ZaiCheckListOutput.TekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.TokureiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiNameNull()
            Me(Me.tableC_ZaiCheckListOutput.TokureiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInvoceAddNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.InvoceAddNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInvoceAddNameNull()
            Me(Me.tableC_ZaiCheckListOutput.InvoceAddNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KessanKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KessanKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuTorihikiKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.NaibuTorihikiKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuTorihikiKbnNameNull()
            Me(Me.tableC_ZaiCheckListOutput.NaibuTorihikiKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenColorKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.FusenColorKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenColorKbnNameNull()
            Me(Me.tableC_ZaiCheckListOutput.FusenColorKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuninMarkNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.KakuninMarkNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuninMarkNameNull()
            Me(Me.tableC_ZaiCheckListOutput.KakuninMarkNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleteKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.DeleteKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleteKbnNameNull()
            Me(Me.tableC_ZaiCheckListOutput.DeleteKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCheckListOutput.FusenTextColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenTextNull()
            Me(Me.tableC_ZaiCheckListOutput.FusenTextColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiCheckListOutputRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiCheckListOutputRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiCheckListOutputRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiCheckListOutputRow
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
