'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiVerifyItemCheckSetteiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ZaiVerifyItemCheckSetteiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiVerifyItemCheckSetteiData"

    Private tableM_ZaiVerifyItemCheckSettei As M_ZaiVerifyItemCheckSetteiDataTable
    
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
            If (Not (ds.Tables("M_ZaiVerifyItemCheckSettei")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiVerifyItemCheckSetteiDataTable(ds.Tables("M_ZaiVerifyItemCheckSettei")))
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
    Public ReadOnly Property M_ZaiVerifyItemCheckSettei() As M_ZaiVerifyItemCheckSetteiDataTable
        Get
            Return Me.tableM_ZaiVerifyItemCheckSettei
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
        Dim cln As ZaiVerifyItemCheckSetteiData = CType(MyBase.Clone,ZaiVerifyItemCheckSetteiData)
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
            If (Not (ds.Tables("M_ZaiVerifyItemCheckSettei")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiVerifyItemCheckSetteiDataTable(ds.Tables("M_ZaiVerifyItemCheckSettei")))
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
        Me.tableM_ZaiVerifyItemCheckSettei = CType(MyBase.Tables("M_ZaiVerifyItemCheckSettei"),M_ZaiVerifyItemCheckSetteiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiVerifyItemCheckSettei) Is Nothing) Then
                Me.tableM_ZaiVerifyItemCheckSettei.InitVars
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
        Me.tableM_ZaiVerifyItemCheckSettei = New M_ZaiVerifyItemCheckSetteiDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiVerifyItemCheckSettei)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiVerifyItemCheckSettei() As Boolean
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
        Dim ds As ZaiVerifyItemCheckSetteiData = New ZaiVerifyItemCheckSetteiData()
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
    Public Delegate Sub M_ZaiVerifyItemCheckSetteiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiVerifyItemCheckSetteiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_ZaiVerifyItemCheckSetteiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiVerifyItemCheckSetteiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnDenpyoNumberCheckSettei As Global.System.Data.DataColumn
        
        Private columnMonthCheckSettei As Global.System.Data.DataColumn
        
        Private columnDayCheckSettei As Global.System.Data.DataColumn
        
        Private columnKariKamokuCheckSettei As Global.System.Data.DataColumn
        
        Private columnKariHojoCheckSettei As Global.System.Data.DataColumn
        
        Private columnKariBumonCheckSettei As Global.System.Data.DataColumn
        
        Private columnKariInputKbnCheckSettei As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbnCheckSettei As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbnCheckSettei As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnCheckSettei As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCheckSettei As Global.System.Data.DataColumn
        
        Private columnKashiHojoCheckSettei As Global.System.Data.DataColumn
        
        Private columnKashiBumonCheckSettei As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnCheckSettei As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbnCheckSettei As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbnCheckSettei As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnCheckSettei As Global.System.Data.DataColumn
        
        Private columnKingakuCheckSettei As Global.System.Data.DataColumn
        
        Private columnTekiyoCheckSettei As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnShohizeigakuCheckSettei As Global.System.Data.DataColumn
        
        Private columnTokureiNameCheckSettei As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiVerifyItemCheckSettei"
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
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DenpyoNumberCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoNumberCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MonthCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DayCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKamokuCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariBumonCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariBumonCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariInputKbnCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariInputKbnCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariZeiritsuKbnCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariZeiritsuKbnCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKazeiKbnCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKazeiKbnCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariSeikyuKbnCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuKbnCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiBumonCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiBumonCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbnCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuKbnCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsuKbnCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKazeiKbnCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKazeiKbnCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiSeikyuKbnCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbnCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingakuCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeigakuCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeigakuCheckSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiNameCheckSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiNameCheckSettei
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiVerifyItemCheckSetteiRow
            Get
                Return CType(Me.Rows(index),M_ZaiVerifyItemCheckSetteiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiVerifyItemCheckSetteiRowChanging As M_ZaiVerifyItemCheckSetteiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiVerifyItemCheckSetteiRowChanged As M_ZaiVerifyItemCheckSetteiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiVerifyItemCheckSetteiRowDeleting As M_ZaiVerifyItemCheckSetteiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiVerifyItemCheckSetteiRowDeleted As M_ZaiVerifyItemCheckSetteiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiVerifyItemCheckSetteiRow(ByVal row As M_ZaiVerifyItemCheckSetteiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiVerifyItemCheckSetteiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DenpyoNumberCheckSettei As Boolean, ByVal MonthCheckSettei As Boolean, ByVal DayCheckSettei As Boolean, ByVal KariKamokuCheckSettei As Boolean, ByVal KariHojoCheckSettei As Boolean, ByVal KariBumonCheckSettei As Boolean, ByVal KariInputKbnCheckSettei As Boolean, ByVal KariZeiritsuKbnCheckSettei As Boolean, ByVal KariKazeiKbnCheckSettei As Boolean, ByVal KariSeikyuKbnCheckSettei As Boolean, ByVal KashiKamokuCheckSettei As Boolean, ByVal KashiHojoCheckSettei As Boolean, ByVal KashiBumonCheckSettei As Boolean, ByVal KashiInputKbnCheckSettei As Boolean, ByVal KashiZeiritsuKbnCheckSettei As Boolean, ByVal KashiKazeiKbnCheckSettei As Boolean, ByVal KashiSeikyuKbnCheckSettei As Boolean, ByVal KingakuCheckSettei As Boolean, ByVal TekiyoCheckSettei As Boolean, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date, ByVal ShohizeigakuCheckSettei As Boolean, ByVal TokureiNameCheckSettei As Boolean) As M_ZaiVerifyItemCheckSetteiRow
            Dim rowM_ZaiVerifyItemCheckSetteiRow As M_ZaiVerifyItemCheckSetteiRow = CType(Me.NewRow,M_ZaiVerifyItemCheckSetteiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, DenpyoNumberCheckSettei, MonthCheckSettei, DayCheckSettei, KariKamokuCheckSettei, KariHojoCheckSettei, KariBumonCheckSettei, KariInputKbnCheckSettei, KariZeiritsuKbnCheckSettei, KariKazeiKbnCheckSettei, KariSeikyuKbnCheckSettei, KashiKamokuCheckSettei, KashiHojoCheckSettei, KashiBumonCheckSettei, KashiInputKbnCheckSettei, KashiZeiritsuKbnCheckSettei, KashiKazeiKbnCheckSettei, KashiSeikyuKbnCheckSettei, KingakuCheckSettei, TekiyoCheckSettei, RowVersion, LastUpdateUserID, LastUpdateTime, ShohizeigakuCheckSettei, TokureiNameCheckSettei}
            rowM_ZaiVerifyItemCheckSetteiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiVerifyItemCheckSetteiRow)
            Return rowM_ZaiVerifyItemCheckSetteiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_ZaiVerifyItemCheckSetteiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_ZaiVerifyItemCheckSetteiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiVerifyItemCheckSetteiDataTable = CType(MyBase.Clone,M_ZaiVerifyItemCheckSetteiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiVerifyItemCheckSetteiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnDenpyoNumberCheckSettei = MyBase.Columns("DenpyoNumberCheckSettei")
            Me.columnMonthCheckSettei = MyBase.Columns("MonthCheckSettei")
            Me.columnDayCheckSettei = MyBase.Columns("DayCheckSettei")
            Me.columnKariKamokuCheckSettei = MyBase.Columns("KariKamokuCheckSettei")
            Me.columnKariHojoCheckSettei = MyBase.Columns("KariHojoCheckSettei")
            Me.columnKariBumonCheckSettei = MyBase.Columns("KariBumonCheckSettei")
            Me.columnKariInputKbnCheckSettei = MyBase.Columns("KariInputKbnCheckSettei")
            Me.columnKariZeiritsuKbnCheckSettei = MyBase.Columns("KariZeiritsuKbnCheckSettei")
            Me.columnKariKazeiKbnCheckSettei = MyBase.Columns("KariKazeiKbnCheckSettei")
            Me.columnKariSeikyuKbnCheckSettei = MyBase.Columns("KariSeikyuKbnCheckSettei")
            Me.columnKashiKamokuCheckSettei = MyBase.Columns("KashiKamokuCheckSettei")
            Me.columnKashiHojoCheckSettei = MyBase.Columns("KashiHojoCheckSettei")
            Me.columnKashiBumonCheckSettei = MyBase.Columns("KashiBumonCheckSettei")
            Me.columnKashiInputKbnCheckSettei = MyBase.Columns("KashiInputKbnCheckSettei")
            Me.columnKashiZeiritsuKbnCheckSettei = MyBase.Columns("KashiZeiritsuKbnCheckSettei")
            Me.columnKashiKazeiKbnCheckSettei = MyBase.Columns("KashiKazeiKbnCheckSettei")
            Me.columnKashiSeikyuKbnCheckSettei = MyBase.Columns("KashiSeikyuKbnCheckSettei")
            Me.columnKingakuCheckSettei = MyBase.Columns("KingakuCheckSettei")
            Me.columnTekiyoCheckSettei = MyBase.Columns("TekiyoCheckSettei")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnShohizeigakuCheckSettei = MyBase.Columns("ShohizeigakuCheckSettei")
            Me.columnTokureiNameCheckSettei = MyBase.Columns("TokureiNameCheckSettei")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnDenpyoNumberCheckSettei = New Global.System.Data.DataColumn("DenpyoNumberCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumberCheckSettei)
            Me.columnMonthCheckSettei = New Global.System.Data.DataColumn("MonthCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthCheckSettei)
            Me.columnDayCheckSettei = New Global.System.Data.DataColumn("DayCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayCheckSettei)
            Me.columnKariKamokuCheckSettei = New Global.System.Data.DataColumn("KariKamokuCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuCheckSettei)
            Me.columnKariHojoCheckSettei = New Global.System.Data.DataColumn("KariHojoCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoCheckSettei)
            Me.columnKariBumonCheckSettei = New Global.System.Data.DataColumn("KariBumonCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonCheckSettei)
            Me.columnKariInputKbnCheckSettei = New Global.System.Data.DataColumn("KariInputKbnCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbnCheckSettei)
            Me.columnKariZeiritsuKbnCheckSettei = New Global.System.Data.DataColumn("KariZeiritsuKbnCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsuKbnCheckSettei)
            Me.columnKariKazeiKbnCheckSettei = New Global.System.Data.DataColumn("KariKazeiKbnCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbnCheckSettei)
            Me.columnKariSeikyuKbnCheckSettei = New Global.System.Data.DataColumn("KariSeikyuKbnCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbnCheckSettei)
            Me.columnKashiKamokuCheckSettei = New Global.System.Data.DataColumn("KashiKamokuCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuCheckSettei)
            Me.columnKashiHojoCheckSettei = New Global.System.Data.DataColumn("KashiHojoCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoCheckSettei)
            Me.columnKashiBumonCheckSettei = New Global.System.Data.DataColumn("KashiBumonCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonCheckSettei)
            Me.columnKashiInputKbnCheckSettei = New Global.System.Data.DataColumn("KashiInputKbnCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbnCheckSettei)
            Me.columnKashiZeiritsuKbnCheckSettei = New Global.System.Data.DataColumn("KashiZeiritsuKbnCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsuKbnCheckSettei)
            Me.columnKashiKazeiKbnCheckSettei = New Global.System.Data.DataColumn("KashiKazeiKbnCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbnCheckSettei)
            Me.columnKashiSeikyuKbnCheckSettei = New Global.System.Data.DataColumn("KashiSeikyuKbnCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbnCheckSettei)
            Me.columnKingakuCheckSettei = New Global.System.Data.DataColumn("KingakuCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingakuCheckSettei)
            Me.columnTekiyoCheckSettei = New Global.System.Data.DataColumn("TekiyoCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoCheckSettei)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnShohizeigakuCheckSettei = New Global.System.Data.DataColumn("ShohizeigakuCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuCheckSettei)
            Me.columnTokureiNameCheckSettei = New Global.System.Data.DataColumn("TokureiNameCheckSettei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiNameCheckSettei)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiVerifyItemCheckSetteiRow() As M_ZaiVerifyItemCheckSetteiRow
            Return CType(Me.NewRow,M_ZaiVerifyItemCheckSetteiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiVerifyItemCheckSetteiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiVerifyItemCheckSetteiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiVerifyItemCheckSetteiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiVerifyItemCheckSetteiRowChanged(Me, New M_ZaiVerifyItemCheckSetteiRowChangeEvent(CType(e.Row,M_ZaiVerifyItemCheckSetteiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiVerifyItemCheckSetteiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiVerifyItemCheckSetteiRowChanging(Me, New M_ZaiVerifyItemCheckSetteiRowChangeEvent(CType(e.Row,M_ZaiVerifyItemCheckSetteiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiVerifyItemCheckSetteiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiVerifyItemCheckSetteiRowDeleted(Me, New M_ZaiVerifyItemCheckSetteiRowChangeEvent(CType(e.Row,M_ZaiVerifyItemCheckSetteiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiVerifyItemCheckSetteiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiVerifyItemCheckSetteiRowDeleting(Me, New M_ZaiVerifyItemCheckSetteiRowChangeEvent(CType(e.Row,M_ZaiVerifyItemCheckSetteiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiVerifyItemCheckSetteiRow(ByVal row As M_ZaiVerifyItemCheckSetteiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiVerifyItemCheckSetteiData = New ZaiVerifyItemCheckSetteiData()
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
            attribute2.FixedValue = "M_ZaiVerifyItemCheckSetteiDataTable"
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
    Public Class M_ZaiVerifyItemCheckSetteiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiVerifyItemCheckSettei As M_ZaiVerifyItemCheckSetteiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiVerifyItemCheckSettei = CType(Me.Table,M_ZaiVerifyItemCheckSetteiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiVerifyItemCheckSettei.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiVerifyItemCheckSettei.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumberCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.DenpyoNumberCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.DenpyoNumberCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoNumberCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.DenpyoNumberCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'DenpyoNumberCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.DenpyoNumberCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMonthCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.MonthCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.MonthCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MonthCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.MonthCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'MonthCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.MonthCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDayCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.DayCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.DayCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DayCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.DayCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'DayCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.DayCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KariKamokuCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariKamokuCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KariKamokuCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KariKamokuCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariKamokuCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KariHojoCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariHojoCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KariHojoCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KariHojoCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariHojoCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KariBumonCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariBumonCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KariBumonCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KariBumonCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariBumonCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KariInputKbnCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariInputKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KariInputKbnCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KariInputKbnCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariInputKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuKbnCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KariZeiritsuKbnCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariZeiritsuKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuKbnCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KariZeiritsuKbnCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KariZeiritsuKbnCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariZeiritsuKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KariKazeiKbnCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariKazeiKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KariKazeiKbnCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KariKazeiKbnCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariKazeiKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KariSeikyuKbnCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariSeikyuKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KariSeikyuKbnCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KariSeikyuKbnCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KariSeikyuKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiKamokuCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiKamokuCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiKamokuCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KashiKamokuCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiKamokuCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiHojoCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiHojoCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiHojoCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KashiHojoCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiHojoCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiBumonCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiBumonCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiBumonCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KashiBumonCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiBumonCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiInputKbnCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiInputKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiInputKbnCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KashiInputKbnCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiInputKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbnCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiZeiritsuKbnCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiZeiritsuKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuKbnCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiZeiritsuKbnCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KashiZeiritsuKbnCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiZeiritsuKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiKazeiKbnCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiKazeiKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiKazeiKbnCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KashiKazeiKbnCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiKazeiKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiSeikyuKbnCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiSeikyuKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiSeikyuKbnCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KashiSeikyuKbnCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiSeikyuKbnCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingakuCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.KingakuCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KingakuCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KingakuCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.KingakuCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'KingakuCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.KingakuCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.TekiyoCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.TekiyoCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.TekiyoCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'TekiyoCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.TekiyoCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiVerifyItemCheckSettei.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.ShohizeigakuCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.ShohizeigakuCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.ShohizeigakuCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'ShohizeigakuCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.ShohizeigakuCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiNameCheckSettei() As Object
            Get
                Return Me(Me.tableM_ZaiVerifyItemCheckSettei.TokureiNameCheckSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.TokureiNameCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiNameCheckSettei() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiVerifyItemCheckSettei.TokureiNameCheckSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiVerifyItemCheckSettei' にある列 'TokureiNameCheckSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiVerifyItemCheckSettei.TokureiNameCheckSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoNumberCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.DenpyoNumberCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoNumberCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.DenpyoNumberCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMonthCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.MonthCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMonthCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.MonthCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDayCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.DayCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDayCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.DayCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KariKamokuCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KariKamokuCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KariHojoCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KariHojoCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KariBumonCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KariBumonCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KariInputKbnCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KariInputKbnCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuKbnCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KariZeiritsuKbnCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariZeiritsuKbnCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KariZeiritsuKbnCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbnCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KariKazeiKbnCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbnCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KariKazeiKbnCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KariSeikyuKbnCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KariSeikyuKbnCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KashiKamokuCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiKamokuCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KashiHojoCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiHojoCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KashiBumonCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiBumonCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiInputKbnCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KashiInputKbnCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiInputKbnCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiInputKbnCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiZeiritsuKbnCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KashiZeiritsuKbnCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiZeiritsuKbnCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiZeiritsuKbnCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiKbnCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KashiKazeiKbnCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiKbnCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiKazeiKbnCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KashiSeikyuKbnCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KashiSeikyuKbnCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.KingakuCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.KingakuCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.TekiyoCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.TekiyoCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeigakuCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.ShohizeigakuCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeigakuCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.ShohizeigakuCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiNameCheckSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiVerifyItemCheckSettei.TokureiNameCheckSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiNameCheckSetteiNull()
            Me(Me.tableM_ZaiVerifyItemCheckSettei.TokureiNameCheckSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiVerifyItemCheckSetteiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiVerifyItemCheckSetteiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiVerifyItemCheckSetteiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiVerifyItemCheckSetteiRow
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
