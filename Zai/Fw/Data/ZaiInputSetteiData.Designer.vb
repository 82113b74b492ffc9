'------------------------------------------------------------------------------
' Typed DataSet ZaiInputSetteiData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiInputSetteiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ZaiInputSetteiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiInputSetteiData"
    
    Private tableM_ZaiInputSettei As M_ZaiInputSetteiDataTable
    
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
            If (Not (ds.Tables("M_ZaiInputSettei")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiInputSetteiDataTable(ds.Tables("M_ZaiInputSettei")))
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
    Public ReadOnly Property M_ZaiInputSettei() As M_ZaiInputSetteiDataTable
        Get
            Return Me.tableM_ZaiInputSettei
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
        Dim cln As ZaiInputSetteiData = CType(MyBase.Clone,ZaiInputSetteiData)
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
            If (Not (ds.Tables("M_ZaiInputSettei")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiInputSetteiDataTable(ds.Tables("M_ZaiInputSettei")))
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
        Me.tableM_ZaiInputSettei = CType(MyBase.Tables("M_ZaiInputSettei"),M_ZaiInputSetteiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiInputSettei) Is Nothing) Then
                Me.tableM_ZaiInputSettei.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ZaiInputSetteiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_ZaiInputSettei = New M_ZaiInputSetteiDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiInputSettei)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiInputSettei() As Boolean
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
        Dim ds As ZaiInputSetteiData = New ZaiInputSetteiData()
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
    Public Delegate Sub M_ZaiInputSetteiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiInputSetteiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_ZaiInputSetteiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiInputSetteiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnTanitsuKariZeiritsuKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKariKazeiKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKashiZeiritsuKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKashiKazeiKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuDenpyoNumberInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuMonthInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuDayInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuNaibuTorihikiInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKariKamokuInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKariHojoInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKashiKamokuInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKashiHojoInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKariBumonInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKashiBumonInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKariInputKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKariSeikyuKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKashiInputKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKashiSeikyuKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuTekiyoInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuFusenInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKakuninMarkInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoAiteZeiritsuKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoAiteKazeiKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoDenpyoNumberInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoDayInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoNaibuTorihikiInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoAiteKamokuInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoAiteHojoInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoAiteBumonInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoAiteInputKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoAiteSeikyuKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoTekiyoInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoFusenInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoKakuninMarkInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoDenpyoNumberInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoMonthInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoDayInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoNaibuTorihikiInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoZeiritsuKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoKazeiKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoTekiyoInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoInputKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoSeikyuKbnInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoKakuchoTekiyoInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoFusenInputSettei As Global.System.Data.DataColumn
        
        Private columnFukugoKakuninMarkInputSettei As Global.System.Data.DataColumn
        
        Private columnTanitsuKakuchoTekiyoInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoMonthInputSettei As Global.System.Data.DataColumn
        
        Private columnSuitochoKakuchoTekiyoInputSettei As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiInputSettei"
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
        Public ReadOnly Property TanitsuKariZeiritsuKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKariZeiritsuKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKariKazeiKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKariKazeiKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKashiZeiritsuKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKashiZeiritsuKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKashiKazeiKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKashiKazeiKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuDenpyoNumberInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuDenpyoNumberInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuMonthInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuMonthInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuDayInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuDayInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuNaibuTorihikiInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuNaibuTorihikiInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKariKamokuInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKariKamokuInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKariHojoInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKariHojoInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKashiKamokuInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKashiKamokuInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKashiHojoInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKashiHojoInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKariBumonInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKariBumonInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKashiBumonInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKashiBumonInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKariInputKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKariInputKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKariSeikyuKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKariSeikyuKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKashiInputKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKashiInputKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKashiSeikyuKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKashiSeikyuKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuTekiyoInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuTekiyoInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuFusenInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuFusenInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKakuninMarkInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKakuninMarkInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoAiteZeiritsuKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoAiteZeiritsuKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoAiteKazeiKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoAiteKazeiKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoDenpyoNumberInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoDenpyoNumberInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoDayInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoDayInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoNaibuTorihikiInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoNaibuTorihikiInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoAiteKamokuInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoAiteKamokuInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoAiteHojoInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoAiteHojoInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoAiteBumonInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoAiteBumonInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoAiteInputKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoAiteInputKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoAiteSeikyuKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoAiteSeikyuKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoTekiyoInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoTekiyoInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoFusenInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoFusenInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoKakuninMarkInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoKakuninMarkInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoDenpyoNumberInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoDenpyoNumberInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoMonthInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoMonthInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoDayInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoDayInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoNaibuTorihikiInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoNaibuTorihikiInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoZeiritsuKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoZeiritsuKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoKazeiKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoKazeiKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoTekiyoInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoTekiyoInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoInputKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoInputKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoSeikyuKbnInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoSeikyuKbnInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoKakuchoTekiyoInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoKakuchoTekiyoInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoFusenInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoFusenInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukugoKakuninMarkInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukugoKakuninMarkInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TanitsuKakuchoTekiyoInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTanitsuKakuchoTekiyoInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoMonthInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoMonthInputSettei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SuitochoKakuchoTekiyoInputSetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuitochoKakuchoTekiyoInputSettei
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiInputSetteiRow
            Get
                Return CType(Me.Rows(index),M_ZaiInputSetteiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiInputSetteiRowChanging As M_ZaiInputSetteiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiInputSetteiRowChanged As M_ZaiInputSetteiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiInputSetteiRowDeleting As M_ZaiInputSetteiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiInputSetteiRowDeleted As M_ZaiInputSetteiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiInputSetteiRow(ByVal row As M_ZaiInputSetteiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiInputSetteiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal TanitsuKariZeiritsuKbnInputSettei As String, ByVal TanitsuKariKazeiKbnInputSettei As String, ByVal TanitsuKashiZeiritsuKbnInputSettei As String, ByVal TanitsuKashiKazeiKbnInputSettei As String, ByVal TanitsuDenpyoNumberInputSettei As String, ByVal TanitsuMonthInputSettei As String, ByVal TanitsuDayInputSettei As String, ByVal TanitsuNaibuTorihikiInputSettei As String, ByVal TanitsuKariKamokuInputSettei As String, ByVal TanitsuKariHojoInputSettei As String, ByVal TanitsuKashiKamokuInputSettei As String, ByVal TanitsuKashiHojoInputSettei As String, ByVal TanitsuKariBumonInputSettei As String, ByVal TanitsuKashiBumonInputSettei As String, ByVal TanitsuKariInputKbnInputSettei As String, ByVal TanitsuKariSeikyuKbnInputSettei As String, ByVal TanitsuKashiInputKbnInputSettei As String, ByVal TanitsuKashiSeikyuKbnInputSettei As String, ByVal TanitsuTekiyoInputSettei As String, ByVal TanitsuFusenInputSettei As String, ByVal TanitsuKakuninMarkInputSettei As String, ByVal SuitochoAiteZeiritsuKbnInputSettei As String, ByVal SuitochoAiteKazeiKbnInputSettei As String, ByVal SuitochoDenpyoNumberInputSettei As String, ByVal SuitochoDayInputSettei As String, ByVal SuitochoNaibuTorihikiInputSettei As String, ByVal SuitochoAiteKamokuInputSettei As String, ByVal SuitochoAiteHojoInputSettei As String, ByVal SuitochoAiteBumonInputSettei As String, ByVal SuitochoAiteInputKbnInputSettei As String, ByVal SuitochoAiteSeikyuKbnInputSettei As String, ByVal SuitochoTekiyoInputSettei As String, ByVal SuitochoFusenInputSettei As String, ByVal SuitochoKakuninMarkInputSettei As String, ByVal FukugoDenpyoNumberInputSettei As String, ByVal FukugoMonthInputSettei As String, ByVal FukugoDayInputSettei As String, ByVal FukugoNaibuTorihikiInputSettei As String, ByVal FukugoZeiritsuKbnInputSettei As String, ByVal FukugoKazeiKbnInputSettei As String, ByVal FukugoTekiyoInputSettei As String, ByVal FukugoInputKbnInputSettei As String, ByVal FukugoSeikyuKbnInputSettei As String, ByVal FukugoKakuchoTekiyoInputSettei As String, ByVal FukugoFusenInputSettei As String, ByVal FukugoKakuninMarkInputSettei As String, ByVal TanitsuKakuchoTekiyoInputSettei As String, ByVal SuitochoMonthInputSettei As String, ByVal SuitochoKakuchoTekiyoInputSettei As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_ZaiInputSetteiRow
            Dim rowM_ZaiInputSetteiRow As M_ZaiInputSetteiRow = CType(Me.NewRow,M_ZaiInputSetteiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, TanitsuKariZeiritsuKbnInputSettei, TanitsuKariKazeiKbnInputSettei, TanitsuKashiZeiritsuKbnInputSettei, TanitsuKashiKazeiKbnInputSettei, TanitsuDenpyoNumberInputSettei, TanitsuMonthInputSettei, TanitsuDayInputSettei, TanitsuNaibuTorihikiInputSettei, TanitsuKariKamokuInputSettei, TanitsuKariHojoInputSettei, TanitsuKashiKamokuInputSettei, TanitsuKashiHojoInputSettei, TanitsuKariBumonInputSettei, TanitsuKashiBumonInputSettei, TanitsuKariInputKbnInputSettei, TanitsuKariSeikyuKbnInputSettei, TanitsuKashiInputKbnInputSettei, TanitsuKashiSeikyuKbnInputSettei, TanitsuTekiyoInputSettei, TanitsuFusenInputSettei, TanitsuKakuninMarkInputSettei, SuitochoAiteZeiritsuKbnInputSettei, SuitochoAiteKazeiKbnInputSettei, SuitochoDenpyoNumberInputSettei, SuitochoDayInputSettei, SuitochoNaibuTorihikiInputSettei, SuitochoAiteKamokuInputSettei, SuitochoAiteHojoInputSettei, SuitochoAiteBumonInputSettei, SuitochoAiteInputKbnInputSettei, SuitochoAiteSeikyuKbnInputSettei, SuitochoTekiyoInputSettei, SuitochoFusenInputSettei, SuitochoKakuninMarkInputSettei, FukugoDenpyoNumberInputSettei, FukugoMonthInputSettei, FukugoDayInputSettei, FukugoNaibuTorihikiInputSettei, FukugoZeiritsuKbnInputSettei, FukugoKazeiKbnInputSettei, FukugoTekiyoInputSettei, FukugoInputKbnInputSettei, FukugoSeikyuKbnInputSettei, FukugoKakuchoTekiyoInputSettei, FukugoFusenInputSettei, FukugoKakuninMarkInputSettei, TanitsuKakuchoTekiyoInputSettei, SuitochoMonthInputSettei, SuitochoKakuchoTekiyoInputSettei, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_ZaiInputSetteiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiInputSetteiRow)
            Return rowM_ZaiInputSetteiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiInputSetteiDataTable = CType(MyBase.Clone,M_ZaiInputSetteiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiInputSetteiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnTanitsuKariZeiritsuKbnInputSettei = MyBase.Columns("TanitsuKariZeiritsuKbnInputSettei")
            Me.columnTanitsuKariKazeiKbnInputSettei = MyBase.Columns("TanitsuKariKazeiKbnInputSettei")
            Me.columnTanitsuKashiZeiritsuKbnInputSettei = MyBase.Columns("TanitsuKashiZeiritsuKbnInputSettei")
            Me.columnTanitsuKashiKazeiKbnInputSettei = MyBase.Columns("TanitsuKashiKazeiKbnInputSettei")
            Me.columnTanitsuDenpyoNumberInputSettei = MyBase.Columns("TanitsuDenpyoNumberInputSettei")
            Me.columnTanitsuMonthInputSettei = MyBase.Columns("TanitsuMonthInputSettei")
            Me.columnTanitsuDayInputSettei = MyBase.Columns("TanitsuDayInputSettei")
            Me.columnTanitsuNaibuTorihikiInputSettei = MyBase.Columns("TanitsuNaibuTorihikiInputSettei")
            Me.columnTanitsuKariKamokuInputSettei = MyBase.Columns("TanitsuKariKamokuInputSettei")
            Me.columnTanitsuKariHojoInputSettei = MyBase.Columns("TanitsuKariHojoInputSettei")
            Me.columnTanitsuKashiKamokuInputSettei = MyBase.Columns("TanitsuKashiKamokuInputSettei")
            Me.columnTanitsuKashiHojoInputSettei = MyBase.Columns("TanitsuKashiHojoInputSettei")
            Me.columnTanitsuKariBumonInputSettei = MyBase.Columns("TanitsuKariBumonInputSettei")
            Me.columnTanitsuKashiBumonInputSettei = MyBase.Columns("TanitsuKashiBumonInputSettei")
            Me.columnTanitsuKariInputKbnInputSettei = MyBase.Columns("TanitsuKariInputKbnInputSettei")
            Me.columnTanitsuKariSeikyuKbnInputSettei = MyBase.Columns("TanitsuKariSeikyuKbnInputSettei")
            Me.columnTanitsuKashiInputKbnInputSettei = MyBase.Columns("TanitsuKashiInputKbnInputSettei")
            Me.columnTanitsuKashiSeikyuKbnInputSettei = MyBase.Columns("TanitsuKashiSeikyuKbnInputSettei")
            Me.columnTanitsuTekiyoInputSettei = MyBase.Columns("TanitsuTekiyoInputSettei")
            Me.columnTanitsuFusenInputSettei = MyBase.Columns("TanitsuFusenInputSettei")
            Me.columnTanitsuKakuninMarkInputSettei = MyBase.Columns("TanitsuKakuninMarkInputSettei")
            Me.columnSuitochoAiteZeiritsuKbnInputSettei = MyBase.Columns("SuitochoAiteZeiritsuKbnInputSettei")
            Me.columnSuitochoAiteKazeiKbnInputSettei = MyBase.Columns("SuitochoAiteKazeiKbnInputSettei")
            Me.columnSuitochoDenpyoNumberInputSettei = MyBase.Columns("SuitochoDenpyoNumberInputSettei")
            Me.columnSuitochoDayInputSettei = MyBase.Columns("SuitochoDayInputSettei")
            Me.columnSuitochoNaibuTorihikiInputSettei = MyBase.Columns("SuitochoNaibuTorihikiInputSettei")
            Me.columnSuitochoAiteKamokuInputSettei = MyBase.Columns("SuitochoAiteKamokuInputSettei")
            Me.columnSuitochoAiteHojoInputSettei = MyBase.Columns("SuitochoAiteHojoInputSettei")
            Me.columnSuitochoAiteBumonInputSettei = MyBase.Columns("SuitochoAiteBumonInputSettei")
            Me.columnSuitochoAiteInputKbnInputSettei = MyBase.Columns("SuitochoAiteInputKbnInputSettei")
            Me.columnSuitochoAiteSeikyuKbnInputSettei = MyBase.Columns("SuitochoAiteSeikyuKbnInputSettei")
            Me.columnSuitochoTekiyoInputSettei = MyBase.Columns("SuitochoTekiyoInputSettei")
            Me.columnSuitochoFusenInputSettei = MyBase.Columns("SuitochoFusenInputSettei")
            Me.columnSuitochoKakuninMarkInputSettei = MyBase.Columns("SuitochoKakuninMarkInputSettei")
            Me.columnFukugoDenpyoNumberInputSettei = MyBase.Columns("FukugoDenpyoNumberInputSettei")
            Me.columnFukugoMonthInputSettei = MyBase.Columns("FukugoMonthInputSettei")
            Me.columnFukugoDayInputSettei = MyBase.Columns("FukugoDayInputSettei")
            Me.columnFukugoNaibuTorihikiInputSettei = MyBase.Columns("FukugoNaibuTorihikiInputSettei")
            Me.columnFukugoZeiritsuKbnInputSettei = MyBase.Columns("FukugoZeiritsuKbnInputSettei")
            Me.columnFukugoKazeiKbnInputSettei = MyBase.Columns("FukugoKazeiKbnInputSettei")
            Me.columnFukugoTekiyoInputSettei = MyBase.Columns("FukugoTekiyoInputSettei")
            Me.columnFukugoInputKbnInputSettei = MyBase.Columns("FukugoInputKbnInputSettei")
            Me.columnFukugoSeikyuKbnInputSettei = MyBase.Columns("FukugoSeikyuKbnInputSettei")
            Me.columnFukugoKakuchoTekiyoInputSettei = MyBase.Columns("FukugoKakuchoTekiyoInputSettei")
            Me.columnFukugoFusenInputSettei = MyBase.Columns("FukugoFusenInputSettei")
            Me.columnFukugoKakuninMarkInputSettei = MyBase.Columns("FukugoKakuninMarkInputSettei")
            Me.columnTanitsuKakuchoTekiyoInputSettei = MyBase.Columns("TanitsuKakuchoTekiyoInputSettei")
            Me.columnSuitochoMonthInputSettei = MyBase.Columns("SuitochoMonthInputSettei")
            Me.columnSuitochoKakuchoTekiyoInputSettei = MyBase.Columns("SuitochoKakuchoTekiyoInputSettei")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnTanitsuKariZeiritsuKbnInputSettei = New Global.System.Data.DataColumn("TanitsuKariZeiritsuKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKariZeiritsuKbnInputSettei)
            Me.columnTanitsuKariKazeiKbnInputSettei = New Global.System.Data.DataColumn("TanitsuKariKazeiKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKariKazeiKbnInputSettei)
            Me.columnTanitsuKashiZeiritsuKbnInputSettei = New Global.System.Data.DataColumn("TanitsuKashiZeiritsuKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKashiZeiritsuKbnInputSettei)
            Me.columnTanitsuKashiKazeiKbnInputSettei = New Global.System.Data.DataColumn("TanitsuKashiKazeiKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKashiKazeiKbnInputSettei)
            Me.columnTanitsuDenpyoNumberInputSettei = New Global.System.Data.DataColumn("TanitsuDenpyoNumberInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuDenpyoNumberInputSettei)
            Me.columnTanitsuMonthInputSettei = New Global.System.Data.DataColumn("TanitsuMonthInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuMonthInputSettei)
            Me.columnTanitsuDayInputSettei = New Global.System.Data.DataColumn("TanitsuDayInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuDayInputSettei)
            Me.columnTanitsuNaibuTorihikiInputSettei = New Global.System.Data.DataColumn("TanitsuNaibuTorihikiInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuNaibuTorihikiInputSettei)
            Me.columnTanitsuKariKamokuInputSettei = New Global.System.Data.DataColumn("TanitsuKariKamokuInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKariKamokuInputSettei)
            Me.columnTanitsuKariHojoInputSettei = New Global.System.Data.DataColumn("TanitsuKariHojoInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKariHojoInputSettei)
            Me.columnTanitsuKashiKamokuInputSettei = New Global.System.Data.DataColumn("TanitsuKashiKamokuInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKashiKamokuInputSettei)
            Me.columnTanitsuKashiHojoInputSettei = New Global.System.Data.DataColumn("TanitsuKashiHojoInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKashiHojoInputSettei)
            Me.columnTanitsuKariBumonInputSettei = New Global.System.Data.DataColumn("TanitsuKariBumonInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKariBumonInputSettei)
            Me.columnTanitsuKashiBumonInputSettei = New Global.System.Data.DataColumn("TanitsuKashiBumonInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKashiBumonInputSettei)
            Me.columnTanitsuKariInputKbnInputSettei = New Global.System.Data.DataColumn("TanitsuKariInputKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKariInputKbnInputSettei)
            Me.columnTanitsuKariSeikyuKbnInputSettei = New Global.System.Data.DataColumn("TanitsuKariSeikyuKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKariSeikyuKbnInputSettei)
            Me.columnTanitsuKashiInputKbnInputSettei = New Global.System.Data.DataColumn("TanitsuKashiInputKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKashiInputKbnInputSettei)
            Me.columnTanitsuKashiSeikyuKbnInputSettei = New Global.System.Data.DataColumn("TanitsuKashiSeikyuKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKashiSeikyuKbnInputSettei)
            Me.columnTanitsuTekiyoInputSettei = New Global.System.Data.DataColumn("TanitsuTekiyoInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuTekiyoInputSettei)
            Me.columnTanitsuFusenInputSettei = New Global.System.Data.DataColumn("TanitsuFusenInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuFusenInputSettei)
            Me.columnTanitsuKakuninMarkInputSettei = New Global.System.Data.DataColumn("TanitsuKakuninMarkInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKakuninMarkInputSettei)
            Me.columnSuitochoAiteZeiritsuKbnInputSettei = New Global.System.Data.DataColumn("SuitochoAiteZeiritsuKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoAiteZeiritsuKbnInputSettei)
            Me.columnSuitochoAiteKazeiKbnInputSettei = New Global.System.Data.DataColumn("SuitochoAiteKazeiKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoAiteKazeiKbnInputSettei)
            Me.columnSuitochoDenpyoNumberInputSettei = New Global.System.Data.DataColumn("SuitochoDenpyoNumberInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoDenpyoNumberInputSettei)
            Me.columnSuitochoDayInputSettei = New Global.System.Data.DataColumn("SuitochoDayInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoDayInputSettei)
            Me.columnSuitochoNaibuTorihikiInputSettei = New Global.System.Data.DataColumn("SuitochoNaibuTorihikiInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoNaibuTorihikiInputSettei)
            Me.columnSuitochoAiteKamokuInputSettei = New Global.System.Data.DataColumn("SuitochoAiteKamokuInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoAiteKamokuInputSettei)
            Me.columnSuitochoAiteHojoInputSettei = New Global.System.Data.DataColumn("SuitochoAiteHojoInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoAiteHojoInputSettei)
            Me.columnSuitochoAiteBumonInputSettei = New Global.System.Data.DataColumn("SuitochoAiteBumonInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoAiteBumonInputSettei)
            Me.columnSuitochoAiteInputKbnInputSettei = New Global.System.Data.DataColumn("SuitochoAiteInputKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoAiteInputKbnInputSettei)
            Me.columnSuitochoAiteSeikyuKbnInputSettei = New Global.System.Data.DataColumn("SuitochoAiteSeikyuKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoAiteSeikyuKbnInputSettei)
            Me.columnSuitochoTekiyoInputSettei = New Global.System.Data.DataColumn("SuitochoTekiyoInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoTekiyoInputSettei)
            Me.columnSuitochoFusenInputSettei = New Global.System.Data.DataColumn("SuitochoFusenInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoFusenInputSettei)
            Me.columnSuitochoKakuninMarkInputSettei = New Global.System.Data.DataColumn("SuitochoKakuninMarkInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoKakuninMarkInputSettei)
            Me.columnFukugoDenpyoNumberInputSettei = New Global.System.Data.DataColumn("FukugoDenpyoNumberInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoDenpyoNumberInputSettei)
            Me.columnFukugoMonthInputSettei = New Global.System.Data.DataColumn("FukugoMonthInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoMonthInputSettei)
            Me.columnFukugoDayInputSettei = New Global.System.Data.DataColumn("FukugoDayInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoDayInputSettei)
            Me.columnFukugoNaibuTorihikiInputSettei = New Global.System.Data.DataColumn("FukugoNaibuTorihikiInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoNaibuTorihikiInputSettei)
            Me.columnFukugoZeiritsuKbnInputSettei = New Global.System.Data.DataColumn("FukugoZeiritsuKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoZeiritsuKbnInputSettei)
            Me.columnFukugoKazeiKbnInputSettei = New Global.System.Data.DataColumn("FukugoKazeiKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoKazeiKbnInputSettei)
            Me.columnFukugoTekiyoInputSettei = New Global.System.Data.DataColumn("FukugoTekiyoInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoTekiyoInputSettei)
            Me.columnFukugoInputKbnInputSettei = New Global.System.Data.DataColumn("FukugoInputKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoInputKbnInputSettei)
            Me.columnFukugoSeikyuKbnInputSettei = New Global.System.Data.DataColumn("FukugoSeikyuKbnInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoSeikyuKbnInputSettei)
            Me.columnFukugoKakuchoTekiyoInputSettei = New Global.System.Data.DataColumn("FukugoKakuchoTekiyoInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoKakuchoTekiyoInputSettei)
            Me.columnFukugoFusenInputSettei = New Global.System.Data.DataColumn("FukugoFusenInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoFusenInputSettei)
            Me.columnFukugoKakuninMarkInputSettei = New Global.System.Data.DataColumn("FukugoKakuninMarkInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukugoKakuninMarkInputSettei)
            Me.columnTanitsuKakuchoTekiyoInputSettei = New Global.System.Data.DataColumn("TanitsuKakuchoTekiyoInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTanitsuKakuchoTekiyoInputSettei)
            Me.columnSuitochoMonthInputSettei = New Global.System.Data.DataColumn("SuitochoMonthInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoMonthInputSettei)
            Me.columnSuitochoKakuchoTekiyoInputSettei = New Global.System.Data.DataColumn("SuitochoKakuchoTekiyoInputSettei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuitochoKakuchoTekiyoInputSettei)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' one row per client (the settings screens merge their edited copy back into it)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiInputSetteiRow() As M_ZaiInputSetteiRow
            Return CType(Me.NewRow,M_ZaiInputSetteiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiInputSetteiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiInputSetteiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiInputSetteiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiInputSetteiRowChanged(Me, New M_ZaiInputSetteiRowChangeEvent(CType(e.Row,M_ZaiInputSetteiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiInputSetteiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiInputSetteiRowChanging(Me, New M_ZaiInputSetteiRowChangeEvent(CType(e.Row,M_ZaiInputSetteiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiInputSetteiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiInputSetteiRowDeleted(Me, New M_ZaiInputSetteiRowChangeEvent(CType(e.Row,M_ZaiInputSetteiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiInputSetteiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiInputSetteiRowDeleting(Me, New M_ZaiInputSetteiRowChangeEvent(CType(e.Row,M_ZaiInputSetteiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiInputSetteiRow(ByVal row As M_ZaiInputSetteiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiInputSetteiData = New ZaiInputSetteiData()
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
            attribute2.FixedValue = "M_ZaiInputSetteiDataTable"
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
    Partial Public Class M_ZaiInputSetteiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiInputSettei As M_ZaiInputSetteiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiInputSettei = CType(Me.Table,M_ZaiInputSetteiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.JimushoIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'JimushoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiInputSettei.NaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'NaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKariZeiritsuKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKariZeiritsuKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariZeiritsuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKariZeiritsuKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKariZeiritsuKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKariZeiritsuKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariZeiritsuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKariKazeiKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKariKazeiKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariKazeiKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKariKazeiKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKariKazeiKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKariKazeiKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariKazeiKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKashiZeiritsuKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKashiZeiritsuKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiZeiritsuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKashiZeiritsuKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKashiZeiritsuKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKashiZeiritsuKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiZeiritsuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKashiKazeiKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKashiKazeiKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiKazeiKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKashiKazeiKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKashiKazeiKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKashiKazeiKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiKazeiKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuDenpyoNumberInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuDenpyoNumberInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuDenpyoNumberInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuDenpyoNumberInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuDenpyoNumberInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuDenpyoNumberInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuDenpyoNumberInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuMonthInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuMonthInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuMonthInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuMonthInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuMonthInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuMonthInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuMonthInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuDayInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuDayInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuDayInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuDayInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuDayInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuDayInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuDayInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuNaibuTorihikiInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuNaibuTorihikiInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuNaibuTorihikiInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuNaibuTorihikiInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuNaibuTorihikiInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuNaibuTorihikiInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuNaibuTorihikiInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKariKamokuInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKariKamokuInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariKamokuInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKariKamokuInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKariKamokuInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKariKamokuInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariKamokuInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKariHojoInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKariHojoInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariHojoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKariHojoInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKariHojoInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKariHojoInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariHojoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKashiKamokuInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKashiKamokuInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiKamokuInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKashiKamokuInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKashiKamokuInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKashiKamokuInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiKamokuInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKashiHojoInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKashiHojoInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiHojoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKashiHojoInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKashiHojoInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKashiHojoInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiHojoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKariBumonInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKariBumonInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariBumonInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKariBumonInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKariBumonInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKariBumonInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariBumonInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKashiBumonInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKashiBumonInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiBumonInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKashiBumonInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKashiBumonInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKashiBumonInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiBumonInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKariInputKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKariInputKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariInputKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKariInputKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKariInputKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKariInputKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariInputKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKariSeikyuKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKariSeikyuKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariSeikyuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKariSeikyuKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKariSeikyuKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKariSeikyuKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKariSeikyuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKashiInputKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKashiInputKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiInputKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKashiInputKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKashiInputKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKashiInputKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiInputKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKashiSeikyuKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKashiSeikyuKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiSeikyuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKashiSeikyuKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKashiSeikyuKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKashiSeikyuKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKashiSeikyuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuTekiyoInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuTekiyoInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuTekiyoInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuTekiyoInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuTekiyoInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuFusenInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuFusenInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuFusenInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuFusenInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuFusenInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuFusenInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuFusenInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKakuninMarkInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKakuninMarkInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKakuninMarkInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKakuninMarkInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKakuninMarkInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKakuninMarkInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKakuninMarkInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoAiteZeiritsuKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoAiteZeiritsuKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteZeiritsuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoAiteZeiritsuKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoAiteZeiritsuKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoAiteZeiritsuKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteZeiritsuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoAiteKazeiKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoAiteKazeiKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteKazeiKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoAiteKazeiKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoAiteKazeiKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoAiteKazeiKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteKazeiKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoDenpyoNumberInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoDenpyoNumberInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoDenpyoNumberInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoDenpyoNumberInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoDenpyoNumberInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoDenpyoNumberInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoDenpyoNumberInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoDayInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoDayInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoDayInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoDayInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoDayInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoDayInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoDayInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoNaibuTorihikiInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoNaibuTorihikiInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoNaibuTorihikiInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoNaibuTorihikiInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoNaibuTorihikiInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoNaibuTorihikiInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoNaibuTorihikiInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoAiteKamokuInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoAiteKamokuInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteKamokuInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoAiteKamokuInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoAiteKamokuInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoAiteKamokuInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteKamokuInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoAiteHojoInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoAiteHojoInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteHojoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoAiteHojoInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoAiteHojoInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoAiteHojoInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteHojoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoAiteBumonInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoAiteBumonInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteBumonInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoAiteBumonInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoAiteBumonInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoAiteBumonInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteBumonInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoAiteInputKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoAiteInputKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteInputKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoAiteInputKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoAiteInputKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoAiteInputKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteInputKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoAiteSeikyuKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoAiteSeikyuKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteSeikyuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoAiteSeikyuKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoAiteSeikyuKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoAiteSeikyuKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoAiteSeikyuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoTekiyoInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoTekiyoInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoTekiyoInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoTekiyoInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoTekiyoInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoFusenInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoFusenInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoFusenInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoFusenInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoFusenInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoFusenInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoFusenInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoKakuninMarkInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoKakuninMarkInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoKakuninMarkInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoKakuninMarkInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoKakuninMarkInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoKakuninMarkInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoKakuninMarkInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoDenpyoNumberInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoDenpyoNumberInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoDenpyoNumberInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoDenpyoNumberInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoDenpyoNumberInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoDenpyoNumberInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoDenpyoNumberInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoMonthInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoMonthInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoMonthInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoMonthInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoMonthInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoMonthInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoMonthInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoDayInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoDayInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoDayInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoDayInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoDayInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoDayInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoDayInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoNaibuTorihikiInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoNaibuTorihikiInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoNaibuTorihikiInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoNaibuTorihikiInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoNaibuTorihikiInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoNaibuTorihikiInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoNaibuTorihikiInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoZeiritsuKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoZeiritsuKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoZeiritsuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoZeiritsuKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoZeiritsuKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoZeiritsuKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoZeiritsuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoKazeiKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoKazeiKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoKazeiKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoKazeiKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoKazeiKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoKazeiKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoKazeiKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoTekiyoInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoTekiyoInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoTekiyoInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoTekiyoInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoTekiyoInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoInputKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoInputKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoInputKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoInputKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoInputKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoInputKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoInputKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoSeikyuKbnInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoSeikyuKbnInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoSeikyuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoSeikyuKbnInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoSeikyuKbnInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoSeikyuKbnInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoSeikyuKbnInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoKakuchoTekiyoInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoKakuchoTekiyoInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoKakuchoTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoKakuchoTekiyoInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoKakuchoTekiyoInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoKakuchoTekiyoInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoKakuchoTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoFusenInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoFusenInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoFusenInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoFusenInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoFusenInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoFusenInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoFusenInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukugoKakuninMarkInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.FukugoKakuninMarkInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoKakuninMarkInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukugoKakuninMarkInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.FukugoKakuninMarkInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'FukugoKakuninMarkInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.FukugoKakuninMarkInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTanitsuKakuchoTekiyoInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.TanitsuKakuchoTekiyoInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKakuchoTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TanitsuKakuchoTekiyoInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.TanitsuKakuchoTekiyoInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'TanitsuKakuchoTekiyoInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.TanitsuKakuchoTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoMonthInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoMonthInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoMonthInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoMonthInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoMonthInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoMonthInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoMonthInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitochoKakuchoTekiyoInputSettei() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.SuitochoKakuchoTekiyoInputSetteiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoKakuchoTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitochoKakuchoTekiyoInputSettei() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.SuitochoKakuchoTekiyoInputSetteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'SuitochoKakuchoTekiyoInputSettei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.SuitochoKakuchoTekiyoInputSetteiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiInputSettei.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiInputSettei.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiInputSettei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiInputSettei.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiInputSettei' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiInputSettei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableM_ZaiInputSettei.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableM_ZaiInputSettei.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKariZeiritsuKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKariZeiritsuKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKariZeiritsuKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKariZeiritsuKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKariKazeiKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKariKazeiKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKariKazeiKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKariKazeiKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKashiZeiritsuKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKashiZeiritsuKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKashiZeiritsuKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKashiZeiritsuKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKashiKazeiKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKashiKazeiKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKashiKazeiKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKashiKazeiKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuDenpyoNumberInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuDenpyoNumberInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuDenpyoNumberInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuDenpyoNumberInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuMonthInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuMonthInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuMonthInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuMonthInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuDayInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuDayInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuDayInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuDayInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuNaibuTorihikiInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuNaibuTorihikiInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuNaibuTorihikiInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuNaibuTorihikiInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKariKamokuInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKariKamokuInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKariKamokuInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKariKamokuInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKariHojoInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKariHojoInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKariHojoInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKariHojoInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKashiKamokuInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKashiKamokuInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKashiKamokuInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKashiKamokuInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKashiHojoInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKashiHojoInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKashiHojoInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKashiHojoInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKariBumonInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKariBumonInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKariBumonInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKariBumonInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKashiBumonInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKashiBumonInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKashiBumonInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKashiBumonInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKariInputKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKariInputKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKariInputKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKariInputKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKariSeikyuKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKariSeikyuKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKariSeikyuKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKariSeikyuKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKashiInputKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKashiInputKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKashiInputKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKashiInputKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKashiSeikyuKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKashiSeikyuKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKashiSeikyuKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKashiSeikyuKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuTekiyoInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuTekiyoInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuTekiyoInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuTekiyoInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuFusenInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuFusenInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuFusenInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuFusenInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKakuninMarkInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKakuninMarkInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKakuninMarkInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKakuninMarkInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoAiteZeiritsuKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoAiteZeiritsuKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoAiteZeiritsuKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoAiteZeiritsuKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoAiteKazeiKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoAiteKazeiKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoAiteKazeiKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoAiteKazeiKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoDenpyoNumberInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoDenpyoNumberInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoDenpyoNumberInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoDenpyoNumberInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoDayInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoDayInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoDayInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoDayInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoNaibuTorihikiInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoNaibuTorihikiInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoNaibuTorihikiInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoNaibuTorihikiInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoAiteKamokuInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoAiteKamokuInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoAiteKamokuInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoAiteKamokuInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoAiteHojoInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoAiteHojoInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoAiteHojoInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoAiteHojoInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoAiteBumonInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoAiteBumonInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoAiteBumonInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoAiteBumonInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoAiteInputKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoAiteInputKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoAiteInputKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoAiteInputKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoAiteSeikyuKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoAiteSeikyuKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoAiteSeikyuKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoAiteSeikyuKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoTekiyoInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoTekiyoInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoTekiyoInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoTekiyoInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoFusenInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoFusenInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoFusenInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoFusenInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoKakuninMarkInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoKakuninMarkInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoKakuninMarkInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoKakuninMarkInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoDenpyoNumberInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoDenpyoNumberInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoDenpyoNumberInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoDenpyoNumberInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoMonthInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoMonthInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoMonthInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoMonthInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoDayInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoDayInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoDayInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoDayInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoNaibuTorihikiInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoNaibuTorihikiInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoNaibuTorihikiInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoNaibuTorihikiInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoZeiritsuKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoZeiritsuKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoZeiritsuKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoZeiritsuKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoKazeiKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoKazeiKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoKazeiKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoKazeiKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoTekiyoInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoTekiyoInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoTekiyoInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoTekiyoInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoInputKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoInputKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoInputKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoInputKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoSeikyuKbnInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoSeikyuKbnInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoSeikyuKbnInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoSeikyuKbnInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoKakuchoTekiyoInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoKakuchoTekiyoInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoKakuchoTekiyoInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoKakuchoTekiyoInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoFusenInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoFusenInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoFusenInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoFusenInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukugoKakuninMarkInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.FukugoKakuninMarkInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukugoKakuninMarkInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.FukugoKakuninMarkInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTanitsuKakuchoTekiyoInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.TanitsuKakuchoTekiyoInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTanitsuKakuchoTekiyoInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.TanitsuKakuchoTekiyoInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoMonthInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoMonthInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoMonthInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoMonthInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSuitochoKakuchoTekiyoInputSetteiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.SuitochoKakuchoTekiyoInputSetteiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSuitochoKakuchoTekiyoInputSetteiNull()
            Me(Me.tableM_ZaiInputSettei.SuitochoKakuchoTekiyoInputSetteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiInputSettei.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiInputSettei.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiInputSettei.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiInputSettei.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiInputSetteiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiInputSetteiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiInputSetteiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiInputSetteiRow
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
