'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiBumonHojoNenIkkatsuData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ZaiBumonHojoNenIkkatsuData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiBumonHojoNenIkkatsuData"
    
    Private tableM_ZaiBumonHojoNenIkkatsu As M_ZaiBumonHojoNenIkkatsuDataTable
    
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
            If (Not (ds.Tables("M_ZaiBumonHojoNenIkkatsu")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiBumonHojoNenIkkatsuDataTable(ds.Tables("M_ZaiBumonHojoNenIkkatsu")))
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
    Public ReadOnly Property M_ZaiBumonHojoNenIkkatsu() As M_ZaiBumonHojoNenIkkatsuDataTable
        Get
            Return Me.tableM_ZaiBumonHojoNenIkkatsu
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
        Dim cln As ZaiBumonHojoNenIkkatsuData = CType(MyBase.Clone,ZaiBumonHojoNenIkkatsuData)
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
            If (Not (ds.Tables("M_ZaiBumonHojoNenIkkatsu")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiBumonHojoNenIkkatsuDataTable(ds.Tables("M_ZaiBumonHojoNenIkkatsu")))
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
        Me.tableM_ZaiBumonHojoNenIkkatsu = CType(MyBase.Tables("M_ZaiBumonHojoNenIkkatsu"),M_ZaiBumonHojoNenIkkatsuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiBumonHojoNenIkkatsu) Is Nothing) Then
                Me.tableM_ZaiBumonHojoNenIkkatsu.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = ZaiBumonHojoNenIkkatsuData.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_ZaiBumonHojoNenIkkatsu = New M_ZaiBumonHojoNenIkkatsuDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiBumonHojoNenIkkatsu)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiBumonHojoNenIkkatsu() As Boolean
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
        Dim ds As ZaiBumonHojoNenIkkatsuData = New ZaiBumonHojoNenIkkatsuData()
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
    Public Delegate Sub M_ZaiBumonHojoNenIkkatsuRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiBumonHojoNenIkkatsuRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_ZaiBumonHojoNenIkkatsuDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiBumonHojoNenIkkatsuRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKiKbn As Global.System.Data.DataColumn
        
        Private columnKarikataNenIkkatsuKaribaraiShohizeiKessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataNenIkkatsuKaribaraiShohizeiKessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataNenIkkatsuKaribaraiShohizei As Global.System.Data.DataColumn
        
        Private columnKashikataNenIkkatsuKaribaraiShohizei As Global.System.Data.DataColumn
        
        Private columnKarikataNenIkkatsuKariukeShohizeiKessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataNenIkkatsuKariukeShohizeiKessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataNenIkkatsuKariukeShohizei As Global.System.Data.DataColumn
        
        Private columnKashikataNenIkkatsuKariukeShohizei As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiBumonHojoNenIkkatsu"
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
        Public ReadOnly Property BumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoNaibuID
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
        Public ReadOnly Property KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataNenIkkatsuKaribaraiShohizeiKessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataNenIkkatsuKaribaraiShohizeiKessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataNenIkkatsuKaribaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataNenIkkatsuKaribaraiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataNenIkkatsuKaribaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataNenIkkatsuKaribaraiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataNenIkkatsuKariukeShohizeiKessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataNenIkkatsuKariukeShohizeiKessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KarikataNenIkkatsuKariukeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataNenIkkatsuKariukeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashikataNenIkkatsuKariukeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataNenIkkatsuKariukeShohizei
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiBumonHojoNenIkkatsuRow
            Get
                Return CType(Me.Rows(index),M_ZaiBumonHojoNenIkkatsuRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiBumonHojoNenIkkatsuRowChanging As M_ZaiBumonHojoNenIkkatsuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiBumonHojoNenIkkatsuRowChanged As M_ZaiBumonHojoNenIkkatsuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiBumonHojoNenIkkatsuRowDeleting As M_ZaiBumonHojoNenIkkatsuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiBumonHojoNenIkkatsuRowDeleted As M_ZaiBumonHojoNenIkkatsuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiBumonHojoNenIkkatsuRow(ByVal row As M_ZaiBumonHojoNenIkkatsuRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiBumonHojoNenIkkatsuRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal BumonNaibuID As Integer,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer,  _
                    ByVal KiKbn As String,  _
                    ByVal KarikataNenIkkatsuKaribaraiShohizeiKessanNashi As Decimal,  _
                    ByVal KashikataNenIkkatsuKaribaraiShohizeiKessanNashi As Decimal,  _
                    ByVal KarikataNenIkkatsuKaribaraiShohizei As Decimal,  _
                    ByVal KashikataNenIkkatsuKaribaraiShohizei As Decimal,  _
                    ByVal KarikataNenIkkatsuKariukeShohizeiKessanNashi As Decimal,  _
                    ByVal KashikataNenIkkatsuKariukeShohizeiKessanNashi As Decimal,  _
                    ByVal KarikataNenIkkatsuKariukeShohizei As Decimal,  _
                    ByVal KashikataNenIkkatsuKariukeShohizei As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_ZaiBumonHojoNenIkkatsuRow
            Dim rowM_ZaiBumonHojoNenIkkatsuRow As M_ZaiBumonHojoNenIkkatsuRow = CType(Me.NewRow,M_ZaiBumonHojoNenIkkatsuRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HojoNaibuID, KiKbn, KarikataNenIkkatsuKaribaraiShohizeiKessanNashi, KashikataNenIkkatsuKaribaraiShohizeiKessanNashi, KarikataNenIkkatsuKaribaraiShohizei, KashikataNenIkkatsuKaribaraiShohizei, KarikataNenIkkatsuKariukeShohizeiKessanNashi, KashikataNenIkkatsuKariukeShohizeiKessanNashi, KarikataNenIkkatsuKariukeShohizei, KashikataNenIkkatsuKariukeShohizei, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_ZaiBumonHojoNenIkkatsuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiBumonHojoNenIkkatsuRow)
            Return rowM_ZaiBumonHojoNenIkkatsuRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDBumonNaibuIDKamokuNaibuIDHojoNaibuIDKiKbn( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal BumonNaibuID As Integer,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal HojoNaibuID As Integer,  _
                    ByVal KiKbn As String) As M_ZaiBumonHojoNenIkkatsuRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HojoNaibuID, KiKbn}),M_ZaiBumonHojoNenIkkatsuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiBumonHojoNenIkkatsuDataTable = CType(MyBase.Clone,M_ZaiBumonHojoNenIkkatsuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiBumonHojoNenIkkatsuDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnKiKbn = MyBase.Columns("KiKbn")
            Me.columnKarikataNenIkkatsuKaribaraiShohizeiKessanNashi = MyBase.Columns("KarikataNenIkkatsuKaribaraiShohizeiKessanNashi")
            Me.columnKashikataNenIkkatsuKaribaraiShohizeiKessanNashi = MyBase.Columns("KashikataNenIkkatsuKaribaraiShohizeiKessanNashi")
            Me.columnKarikataNenIkkatsuKaribaraiShohizei = MyBase.Columns("KarikataNenIkkatsuKaribaraiShohizei")
            Me.columnKashikataNenIkkatsuKaribaraiShohizei = MyBase.Columns("KashikataNenIkkatsuKaribaraiShohizei")
            Me.columnKarikataNenIkkatsuKariukeShohizeiKessanNashi = MyBase.Columns("KarikataNenIkkatsuKariukeShohizeiKessanNashi")
            Me.columnKashikataNenIkkatsuKariukeShohizeiKessanNashi = MyBase.Columns("KashikataNenIkkatsuKariukeShohizeiKessanNashi")
            Me.columnKarikataNenIkkatsuKariukeShohizei = MyBase.Columns("KarikataNenIkkatsuKariukeShohizei")
            Me.columnKashikataNenIkkatsuKariukeShohizei = MyBase.Columns("KashikataNenIkkatsuKariukeShohizei")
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
            Me.columnBumonNaibuID = New Global.System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnKamokuNaibuID = New Global.System.Data.DataColumn("KamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnKiKbn = New Global.System.Data.DataColumn("KiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiKbn)
            Me.columnKarikataNenIkkatsuKaribaraiShohizeiKessanNashi = New Global.System.Data.DataColumn("KarikataNenIkkatsuKaribaraiShohizeiKessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataNenIkkatsuKaribaraiShohizeiKessanNashi)
            Me.columnKashikataNenIkkatsuKaribaraiShohizeiKessanNashi = New Global.System.Data.DataColumn("KashikataNenIkkatsuKaribaraiShohizeiKessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataNenIkkatsuKaribaraiShohizeiKessanNashi)
            Me.columnKarikataNenIkkatsuKaribaraiShohizei = New Global.System.Data.DataColumn("KarikataNenIkkatsuKaribaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataNenIkkatsuKaribaraiShohizei)
            Me.columnKashikataNenIkkatsuKaribaraiShohizei = New Global.System.Data.DataColumn("KashikataNenIkkatsuKaribaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataNenIkkatsuKaribaraiShohizei)
            Me.columnKarikataNenIkkatsuKariukeShohizeiKessanNashi = New Global.System.Data.DataColumn("KarikataNenIkkatsuKariukeShohizeiKessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataNenIkkatsuKariukeShohizeiKessanNashi)
            Me.columnKashikataNenIkkatsuKariukeShohizeiKessanNashi = New Global.System.Data.DataColumn("KashikataNenIkkatsuKariukeShohizeiKessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataNenIkkatsuKariukeShohizeiKessanNashi)
            Me.columnKarikataNenIkkatsuKariukeShohizei = New Global.System.Data.DataColumn("KarikataNenIkkatsuKariukeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataNenIkkatsuKariukeShohizei)
            Me.columnKashikataNenIkkatsuKariukeShohizei = New Global.System.Data.DataColumn("KashikataNenIkkatsuKariukeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataNenIkkatsuKariukeShohizei)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnBumonNaibuID, Me.columnKamokuNaibuID, Me.columnHojoNaibuID, Me.columnKiKbn}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnBumonNaibuID.AllowDBNull = false
            Me.columnKamokuNaibuID.AllowDBNull = false
            Me.columnHojoNaibuID.AllowDBNull = false
            Me.columnKiKbn.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiBumonHojoNenIkkatsuRow() As M_ZaiBumonHojoNenIkkatsuRow
            Return CType(Me.NewRow,M_ZaiBumonHojoNenIkkatsuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiBumonHojoNenIkkatsuRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiBumonHojoNenIkkatsuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiBumonHojoNenIkkatsuRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiBumonHojoNenIkkatsuRowChanged(Me, New M_ZaiBumonHojoNenIkkatsuRowChangeEvent(CType(e.Row,M_ZaiBumonHojoNenIkkatsuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiBumonHojoNenIkkatsuRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiBumonHojoNenIkkatsuRowChanging(Me, New M_ZaiBumonHojoNenIkkatsuRowChangeEvent(CType(e.Row,M_ZaiBumonHojoNenIkkatsuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiBumonHojoNenIkkatsuRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiBumonHojoNenIkkatsuRowDeleted(Me, New M_ZaiBumonHojoNenIkkatsuRowChangeEvent(CType(e.Row,M_ZaiBumonHojoNenIkkatsuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiBumonHojoNenIkkatsuRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiBumonHojoNenIkkatsuRowDeleting(Me, New M_ZaiBumonHojoNenIkkatsuRowChangeEvent(CType(e.Row,M_ZaiBumonHojoNenIkkatsuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiBumonHojoNenIkkatsuRow(ByVal row As M_ZaiBumonHojoNenIkkatsuRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiBumonHojoNenIkkatsuData = New ZaiBumonHojoNenIkkatsuData()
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
            attribute2.FixedValue = "M_ZaiBumonHojoNenIkkatsuDataTable"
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
    Public Class M_ZaiBumonHojoNenIkkatsuRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiBumonHojoNenIkkatsu As M_ZaiBumonHojoNenIkkatsuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiBumonHojoNenIkkatsu = CType(Me.Table,M_ZaiBumonHojoNenIkkatsuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.BumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property BumonNaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.BumonNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property KamokuNaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KamokuNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property HojoNaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.HojoNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KiKbnColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property KiKbn() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KiKbnColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataNenIkkatsuKaribaraiShohizeiKessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property KarikataNenIkkatsuKaribaraiShohizeiKessanNashi() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'KarikataNenIkkatsuKaribaraiShohizeiKessan"& _ 
                            "Nashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataNenIkkatsuKaribaraiShohizeiKessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property KashikataNenIkkatsuKaribaraiShohizeiKessanNashi() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'KashikataNenIkkatsuKaribaraiShohizeiKes"& _ 
                            "sanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataNenIkkatsuKaribaraiShohizei() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property KarikataNenIkkatsuKaribaraiShohizei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'KarikataNenIkkatsuKaribaraiShohizei' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataNenIkkatsuKaribaraiShohizei() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property KashikataNenIkkatsuKaribaraiShohizei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'KashikataNenIkkatsuKaribaraiShohizei' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataNenIkkatsuKariukeShohizeiKessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property KarikataNenIkkatsuKariukeShohizeiKessanNashi() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'KarikataNenIkkatsuKariukeShohizeiKess"& _ 
                            "anNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataNenIkkatsuKariukeShohizeiKessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property KashikataNenIkkatsuKariukeShohizeiKessanNashi() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'KashikataNenIkkatsuKariukeShohizeiKess"& _ 
                            "anNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataNenIkkatsuKariukeShohizei() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property KarikataNenIkkatsuKariukeShohizei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'KarikataNenIkkatsuKariukeShohizei' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataNenIkkatsuKariukeShohizei() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property KashikataNenIkkatsuKariukeShohizei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'KashikataNenIkkatsuKariukeShohizei' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.RowVersionColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.RowVersionColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'LastUpdateUserID' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
    
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBumonHojoNenIkkatsu' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataNenIkkatsuKaribaraiShohizeiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataNenIkkatsuKaribaraiShohizeiKessanNashiNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataNenIkkatsuKaribaraiShohizeiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataNenIkkatsuKaribaraiShohizeiKessanNashiNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataNenIkkatsuKaribaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataNenIkkatsuKaribaraiShohizeiNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataNenIkkatsuKaribaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataNenIkkatsuKaribaraiShohizeiNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataNenIkkatsuKariukeShohizeiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataNenIkkatsuKariukeShohizeiKessanNashiNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataNenIkkatsuKariukeShohizeiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataNenIkkatsuKariukeShohizeiKessanNashiNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKarikataNenIkkatsuKariukeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKarikataNenIkkatsuKariukeShohizeiNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashikataNenIkkatsuKariukeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashikataNenIkkatsuKariukeShohizeiNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiBumonHojoNenIkkatsu.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiBumonHojoNenIkkatsuRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiBumonHojoNenIkkatsuRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiBumonHojoNenIkkatsuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiBumonHojoNenIkkatsuRow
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
