Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiHistoryTempData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ZaiHistoryTempData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiHistoryTempData"
    
    Private tableT_ZaiHistoryTemp As T_ZaiHistoryTempDataTable
    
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
            If (Not (ds.Tables("T_ZaiHistoryTemp")) Is Nothing) Then
                MyBase.Tables.Add(New T_ZaiHistoryTempDataTable(ds.Tables("T_ZaiHistoryTemp")))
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
    Public ReadOnly Property T_ZaiHistoryTemp() As T_ZaiHistoryTempDataTable
        Get
            Return Me.tableT_ZaiHistoryTemp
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
        Dim cln As ZaiHistoryTempData = CType(MyBase.Clone,ZaiHistoryTempData)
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
            If (Not (ds.Tables("T_ZaiHistoryTemp")) Is Nothing) Then
                MyBase.Tables.Add(New T_ZaiHistoryTempDataTable(ds.Tables("T_ZaiHistoryTemp")))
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
        Me.tableT_ZaiHistoryTemp = CType(MyBase.Tables("T_ZaiHistoryTemp"),T_ZaiHistoryTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT_ZaiHistoryTemp) Is Nothing) Then
                Me.tableT_ZaiHistoryTemp.InitVars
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
        Me.tableT_ZaiHistoryTemp = New T_ZaiHistoryTempDataTable()
        MyBase.Tables.Add(Me.tableT_ZaiHistoryTemp)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT_ZaiHistoryTemp() As Boolean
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
        Dim ds As ZaiHistoryTempData = New ZaiHistoryTempData()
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
    Public Delegate Sub T_ZaiHistoryTempRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ZaiHistoryTempRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T_ZaiHistoryTempDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ZaiHistoryTempRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnDenpyoKanriNumber As Global.System.Data.DataColumn
        
        Private columnRirekiKanriNumber As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnActionKbn As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnTimeStampDate As Global.System.Data.DataColumn
        
        Private columnActionKinoKbn As Global.System.Data.DataColumn
        
        Private columnDeleteKbn As Global.System.Data.DataColumn
        
        Private columnKessanKbn As Global.System.Data.DataColumn
        
        Private columnDenpyoNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        Private columnKariKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKariHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKariBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKariKingaku As Global.System.Data.DataColumn
        
        Private columnKariHasseigaku As Global.System.Data.DataColumn
        
        Private columnKariKariUkeShohizei As Global.System.Data.DataColumn
        
        Private columnKariKariBaraiShohizei As Global.System.Data.DataColumn
        
        Private columnKariInputKbn As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiKingaku As Global.System.Data.DataColumn
        
        Private columnKashiHasseigaku As Global.System.Data.DataColumn
        
        Private columnKashiKariUkeShohizei As Global.System.Data.DataColumn
        
        Private columnKashiKariBaraiShohizei As Global.System.Data.DataColumn
        
        Private columnKashiInputKbn As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKingaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        Private columnIsZeigakuOverWrite As Global.System.Data.DataColumn
        
        Private columnIsZeigakuDenpyoOmit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ZaiHistoryTemp"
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
        Public ReadOnly Property DenpyoKanriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenpyoKanriNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RirekiKanriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRirekiKanriNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SerialNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNumber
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
        Public ReadOnly Property ActionKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeStampDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStampDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActionKinoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActionKinoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeleteKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKbn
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
        Public ReadOnly Property KariKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariBumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariHasseigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariHasseigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKariUkeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKariUkeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariKariBaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariKariBaraiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KariZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariZeiritsuKbn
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
        Public ReadOnly Property KariSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHojoNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHojoNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiBumonNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiBumonNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiHasseigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiHasseigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKariUkeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKariUkeShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiKariBaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiKariBaraiShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashiZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiZeiritsuKbn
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
        Public ReadOnly Property KashiSeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashiSeikyuKbn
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
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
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
        Public ReadOnly Property TokureiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsZeigakuOverWriteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsZeigakuOverWrite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsZeigakuDenpyoOmitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsZeigakuDenpyoOmit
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ZaiHistoryTempRow
            Get
                Return CType(Me.Rows(index),T_ZaiHistoryTempRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ZaiHistoryTempRowChanging As T_ZaiHistoryTempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ZaiHistoryTempRowChanged As T_ZaiHistoryTempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ZaiHistoryTempRowDeleting As T_ZaiHistoryTempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_ZaiHistoryTempRowDeleted As T_ZaiHistoryTempRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_ZaiHistoryTempRow(ByVal row As T_ZaiHistoryTempRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ZaiHistoryTempRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DenpyoKanriNumber As Integer, ByVal RirekiKanriNumber As Integer, ByVal SerialNumber As Integer, ByVal Renban As Integer, ByVal ActionKbn As String, ByVal UserID As String, ByVal TimeStampDate As Date, ByVal ActionKinoKbn As String, ByVal DeleteKbn As Boolean, ByVal KessanKbn As String, ByVal DenpyoNumber As Integer, ByVal DenpyoDate As Date, ByVal KariKamokuNaibuID As Integer, ByVal KariHojoNaibuID As Integer, ByVal KariBumonNaibuID As Integer, ByVal KariKingaku As Decimal, ByVal KariHasseigaku As Decimal, ByVal KariKariUkeShohizei As Decimal, ByVal KariKariBaraiShohizei As Decimal, ByVal KariInputKbn As String, ByVal KariZeiritsuKbn As String, ByVal KariKazeiKbn As Integer, ByVal KariSeikyuKbn As String, ByVal KashiKamokuNaibuID As Integer, ByVal KashiHojoNaibuID As Integer, ByVal KashiBumonNaibuID As Integer, ByVal KashiKingaku As Decimal, ByVal KashiHasseigaku As Decimal, ByVal KashiKariUkeShohizei As Decimal, ByVal KashiKariBaraiShohizei As Decimal, ByVal KashiInputKbn As String, ByVal KashiZeiritsuKbn As String, ByVal KashiKazeiKbn As Integer, ByVal KashiSeikyuKbn As String, ByVal Kingaku As Decimal, ByVal Tekiyo As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date, ByVal TokureiName As String, ByVal IsZeigakuOverWrite As Boolean, ByVal IsZeigakuDenpyoOmit As Boolean) As T_ZaiHistoryTempRow
            Dim rowT_ZaiHistoryTempRow As T_ZaiHistoryTempRow = CType(Me.NewRow,T_ZaiHistoryTempRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, DenpyoKanriNumber, RirekiKanriNumber, SerialNumber, Renban, ActionKbn, UserID, TimeStampDate, ActionKinoKbn, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit}
            rowT_ZaiHistoryTempRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT_ZaiHistoryTempRow)
            Return rowT_ZaiHistoryTempRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDDenpyoKanriNumberRirekiKanriNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal DenpyoKanriNumber As Integer, ByVal RirekiKanriNumber As Integer) As T_ZaiHistoryTempRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, DenpyoKanriNumber, RirekiKanriNumber}),T_ZaiHistoryTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ZaiHistoryTempDataTable = CType(MyBase.Clone,T_ZaiHistoryTempDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ZaiHistoryTempDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnDenpyoKanriNumber = MyBase.Columns("DenpyoKanriNumber")
            Me.columnRirekiKanriNumber = MyBase.Columns("RirekiKanriNumber")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnActionKbn = MyBase.Columns("ActionKbn")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnTimeStampDate = MyBase.Columns("TimeStampDate")
            Me.columnActionKinoKbn = MyBase.Columns("ActionKinoKbn")
            Me.columnDeleteKbn = MyBase.Columns("DeleteKbn")
            Me.columnKessanKbn = MyBase.Columns("KessanKbn")
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnKariKamokuNaibuID = MyBase.Columns("KariKamokuNaibuID")
            Me.columnKariHojoNaibuID = MyBase.Columns("KariHojoNaibuID")
            Me.columnKariBumonNaibuID = MyBase.Columns("KariBumonNaibuID")
            Me.columnKariKingaku = MyBase.Columns("KariKingaku")
            Me.columnKariHasseigaku = MyBase.Columns("KariHasseigaku")
            Me.columnKariKariUkeShohizei = MyBase.Columns("KariKariUkeShohizei")
            Me.columnKariKariBaraiShohizei = MyBase.Columns("KariKariBaraiShohizei")
            Me.columnKariInputKbn = MyBase.Columns("KariInputKbn")
            Me.columnKariZeiritsuKbn = MyBase.Columns("KariZeiritsuKbn")
            Me.columnKariKazeiKbn = MyBase.Columns("KariKazeiKbn")
            Me.columnKariSeikyuKbn = MyBase.Columns("KariSeikyuKbn")
            Me.columnKashiKamokuNaibuID = MyBase.Columns("KashiKamokuNaibuID")
            Me.columnKashiHojoNaibuID = MyBase.Columns("KashiHojoNaibuID")
            Me.columnKashiBumonNaibuID = MyBase.Columns("KashiBumonNaibuID")
            Me.columnKashiKingaku = MyBase.Columns("KashiKingaku")
            Me.columnKashiHasseigaku = MyBase.Columns("KashiHasseigaku")
            Me.columnKashiKariUkeShohizei = MyBase.Columns("KashiKariUkeShohizei")
            Me.columnKashiKariBaraiShohizei = MyBase.Columns("KashiKariBaraiShohizei")
            Me.columnKashiInputKbn = MyBase.Columns("KashiInputKbn")
            Me.columnKashiZeiritsuKbn = MyBase.Columns("KashiZeiritsuKbn")
            Me.columnKashiKazeiKbn = MyBase.Columns("KashiKazeiKbn")
            Me.columnKashiSeikyuKbn = MyBase.Columns("KashiSeikyuKbn")
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnIsZeigakuOverWrite = MyBase.Columns("IsZeigakuOverWrite")
            Me.columnIsZeigakuDenpyoOmit = MyBase.Columns("IsZeigakuDenpyoOmit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnDenpyoKanriNumber = New Global.System.Data.DataColumn("DenpyoKanriNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoKanriNumber)
            Me.columnRirekiKanriNumber = New Global.System.Data.DataColumn("RirekiKanriNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRirekiKanriNumber)
            Me.columnSerialNumber = New Global.System.Data.DataColumn("SerialNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNumber)
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnActionKbn = New Global.System.Data.DataColumn("ActionKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKbn)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnTimeStampDate = New Global.System.Data.DataColumn("TimeStampDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStampDate)
            Me.columnActionKinoKbn = New Global.System.Data.DataColumn("ActionKinoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionKinoKbn)
            Me.columnDeleteKbn = New Global.System.Data.DataColumn("DeleteKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteKbn)
            Me.columnKessanKbn = New Global.System.Data.DataColumn("KessanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanKbn)
            Me.columnDenpyoNumber = New Global.System.Data.DataColumn("DenpyoNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoNumber)
            Me.columnDenpyoDate = New Global.System.Data.DataColumn("DenpyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDenpyoDate)
            Me.columnKariKamokuNaibuID = New Global.System.Data.DataColumn("KariKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKamokuNaibuID)
            Me.columnKariHojoNaibuID = New Global.System.Data.DataColumn("KariHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHojoNaibuID)
            Me.columnKariBumonNaibuID = New Global.System.Data.DataColumn("KariBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariBumonNaibuID)
            Me.columnKariKingaku = New Global.System.Data.DataColumn("KariKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKingaku)
            Me.columnKariHasseigaku = New Global.System.Data.DataColumn("KariHasseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHasseigaku)
            Me.columnKariKariUkeShohizei = New Global.System.Data.DataColumn("KariKariUkeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKariUkeShohizei)
            Me.columnKariKariBaraiShohizei = New Global.System.Data.DataColumn("KariKariBaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKariBaraiShohizei)
            Me.columnKariInputKbn = New Global.System.Data.DataColumn("KariInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariInputKbn)
            Me.columnKariZeiritsuKbn = New Global.System.Data.DataColumn("KariZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariZeiritsuKbn)
            Me.columnKariKazeiKbn = New Global.System.Data.DataColumn("KariKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKazeiKbn)
            Me.columnKariSeikyuKbn = New Global.System.Data.DataColumn("KariSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariSeikyuKbn)
            Me.columnKashiKamokuNaibuID = New Global.System.Data.DataColumn("KashiKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKamokuNaibuID)
            Me.columnKashiHojoNaibuID = New Global.System.Data.DataColumn("KashiHojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHojoNaibuID)
            Me.columnKashiBumonNaibuID = New Global.System.Data.DataColumn("KashiBumonNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiBumonNaibuID)
            Me.columnKashiKingaku = New Global.System.Data.DataColumn("KashiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKingaku)
            Me.columnKashiHasseigaku = New Global.System.Data.DataColumn("KashiHasseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHasseigaku)
            Me.columnKashiKariUkeShohizei = New Global.System.Data.DataColumn("KashiKariUkeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKariUkeShohizei)
            Me.columnKashiKariBaraiShohizei = New Global.System.Data.DataColumn("KashiKariBaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKariBaraiShohizei)
            Me.columnKashiInputKbn = New Global.System.Data.DataColumn("KashiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiInputKbn)
            Me.columnKashiZeiritsuKbn = New Global.System.Data.DataColumn("KashiZeiritsuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiZeiritsuKbn)
            Me.columnKashiKazeiKbn = New Global.System.Data.DataColumn("KashiKazeiKbn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKazeiKbn)
            Me.columnKashiSeikyuKbn = New Global.System.Data.DataColumn("KashiSeikyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiSeikyuKbn)
            Me.columnKingaku = New Global.System.Data.DataColumn("Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.columnTokureiName = New Global.System.Data.DataColumn("TokureiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiName)
            Me.columnIsZeigakuOverWrite = New Global.System.Data.DataColumn("IsZeigakuOverWrite", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsZeigakuOverWrite)
            Me.columnIsZeigakuDenpyoOmit = New Global.System.Data.DataColumn("IsZeigakuDenpyoOmit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsZeigakuDenpyoOmit)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnDenpyoKanriNumber, Me.columnRirekiKanriNumber}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnDenpyoKanriNumber.AllowDBNull = false
            Me.columnRirekiKanriNumber.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ZaiHistoryTempRow() As T_ZaiHistoryTempRow
            Return CType(Me.NewRow,T_ZaiHistoryTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ZaiHistoryTempRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ZaiHistoryTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ZaiHistoryTempRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ZaiHistoryTempRowChanged(Me, New T_ZaiHistoryTempRowChangeEvent(CType(e.Row,T_ZaiHistoryTempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ZaiHistoryTempRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ZaiHistoryTempRowChanging(Me, New T_ZaiHistoryTempRowChangeEvent(CType(e.Row,T_ZaiHistoryTempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ZaiHistoryTempRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ZaiHistoryTempRowDeleted(Me, New T_ZaiHistoryTempRowChangeEvent(CType(e.Row,T_ZaiHistoryTempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ZaiHistoryTempRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ZaiHistoryTempRowDeleting(Me, New T_ZaiHistoryTempRowChangeEvent(CType(e.Row,T_ZaiHistoryTempRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ZaiHistoryTempRow(ByVal row As T_ZaiHistoryTempRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiHistoryTempData = New ZaiHistoryTempData()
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
            attribute2.FixedValue = "T_ZaiHistoryTempDataTable"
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
    Public Class T_ZaiHistoryTempRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ZaiHistoryTemp As T_ZaiHistoryTempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ZaiHistoryTemp = CType(Me.Table,T_ZaiHistoryTempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoKanriNumber() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.DenpyoKanriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.DenpyoKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoKanriNumber() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.DenpyoKanriNumberColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.DenpyoKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRirekiKanriNumber() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.RirekiKanriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.RirekiKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RirekiKanriNumber() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.RirekiKanriNumberColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.RirekiKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.SerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SerialNumber() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.SerialNumberColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'SerialNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Renban() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.RenbanColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'Renban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NActionKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.ActionKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ActionKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.ActionKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'ActionKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUserID() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.UserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.UserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.UserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'UserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.UserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTimeStampDate() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.TimeStampDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.TimeStampDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TimeStampDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ZaiHistoryTemp.TimeStampDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'TimeStampDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.TimeStampDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NActionKinoKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.ActionKinoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.ActionKinoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ActionKinoKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.ActionKinoKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'ActionKinoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.ActionKinoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDeleteKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.DeleteKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DeleteKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ZaiHistoryTemp.DeleteKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'DeleteKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KessanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.KessanKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KessanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.DenpyoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoNumber() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.DenpyoNumberColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'DenpyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.DenpyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ZaiHistoryTemp.DenpyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuID() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuNaibuID() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.KariKamokuNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariKamokuNaibuID' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuID() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoNaibuID() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.KariHojoNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonNaibuID() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonNaibuID() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.KariBumonNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKingaku() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ZaiHistoryTemp.KariKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHasseigaku() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariHasseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHasseigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ZaiHistoryTemp.KariHasseigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariHasseigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKariUkeShohizei() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariKariUkeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKariUkeShohizei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ZaiHistoryTemp.KariKariUkeShohizeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariKariUkeShohizei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKariBaraiShohizei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ZaiHistoryTemp.KariKariBaraiShohizeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariKariBaraiShohizei' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.KariInputKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.KariZeiritsuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.KariKazeiKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KariSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.KariSeikyuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KariSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.KashiKamokuNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiKamokuNaibuID' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuID() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoNaibuID() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.KashiHojoNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonNaibuID() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.KashiBumonNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKingaku() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ZaiHistoryTemp.KashiKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHasseigaku() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiHasseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHasseigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ZaiHistoryTemp.KashiHasseigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiHasseigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariUkeShohizei() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiKariUkeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKariUkeShohizei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ZaiHistoryTemp.KashiKariUkeShohizeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiKariUkeShohizei' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKariBaraiShohizei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ZaiHistoryTemp.KashiKariBaraiShohizeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiKariBaraiShohizei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.KashiInputKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.KashiZeiritsuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableT_ZaiHistoryTemp.KashiKazeiKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.KashiSeikyuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'KashiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ZaiHistoryTemp.KingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.TekiyoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ZaiHistoryTemp.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ZaiHistoryTemp.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ZaiHistoryTemp.TokureiNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'TokureiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.IsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuOverWrite() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ZaiHistoryTemp.IsZeigakuOverWriteColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'IsZeigakuOverWrite' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableT_ZaiHistoryTemp.IsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuDenpyoOmit() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ZaiHistoryTemp.IsZeigakuDenpyoOmitColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ZaiHistoryTemp' にある列 'IsZeigakuDenpyoOmit' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ZaiHistoryTemp.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.SerialNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tableT_ZaiHistoryTemp.SerialNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenbanNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.RenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenbanNull()
            Me(Me.tableT_ZaiHistoryTemp.RenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.ActionKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActionKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.ActionKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.UserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserIDNull()
            Me(Me.tableT_ZaiHistoryTemp.UserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTimeStampDateNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.TimeStampDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTimeStampDateNull()
            Me(Me.tableT_ZaiHistoryTemp.TimeStampDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActionKinoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.ActionKinoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActionKinoKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.ActionKinoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleteKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.DeleteKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleteKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.DeleteKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KessanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.KessanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoNumberNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.DenpyoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoNumberNull()
            Me(Me.tableT_ZaiHistoryTemp.DenpyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDenpyoDateNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.DenpyoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDenpyoDateNull()
            Me(Me.tableT_ZaiHistoryTemp.DenpyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKamokuNaibuIDNull()
            Me(Me.tableT_ZaiHistoryTemp.KariKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHojoNaibuIDNull()
            Me(Me.tableT_ZaiHistoryTemp.KariHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonNaibuIDNull()
            Me(Me.tableT_ZaiHistoryTemp.KariBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKingakuNull()
            Me(Me.tableT_ZaiHistoryTemp.KariKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariHasseigakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariHasseigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariHasseigakuNull()
            Me(Me.tableT_ZaiHistoryTemp.KariHasseigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKariUkeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariKariUkeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKariUkeShohizeiNull()
            Me(Me.tableT_ZaiHistoryTemp.KariKariUkeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKariBaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariKariBaraiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKariBaraiShohizeiNull()
            Me(Me.tableT_ZaiHistoryTemp.KariKariBaraiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariInputKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.KariInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariZeiritsuKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.KariZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariKazeiKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.KariKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KariSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariSeikyuKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.KariSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKamokuNaibuIDNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiHojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHojoNaibuIDNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiHojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiBumonNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonNaibuIDNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiBumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKingakuNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiHasseigakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiHasseigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiHasseigakuNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiHasseigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKariUkeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiKariUkeShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKariUkeShohizeiNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiKariUkeShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKariBaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiKariBaraiShohizeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKariBaraiShohizeiNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiKariBaraiShohizeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiInputKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiZeiritsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiZeiritsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiZeiritsuKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiZeiritsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiKazeiKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiSeikyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KashiSeikyuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiSeikyuKbnNull()
            Me(Me.tableT_ZaiHistoryTemp.KashiSeikyuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.KingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuNull()
            Me(Me.tableT_ZaiHistoryTemp.KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.TekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoNull()
            Me(Me.tableT_ZaiHistoryTemp.TekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ZaiHistoryTemp.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ZaiHistoryTemp.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ZaiHistoryTemp.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.TokureiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiNameNull()
            Me(Me.tableT_ZaiHistoryTemp.TokureiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsZeigakuOverWriteNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.IsZeigakuOverWriteColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsZeigakuOverWriteNull()
            Me(Me.tableT_ZaiHistoryTemp.IsZeigakuOverWriteColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIsZeigakuDenpyoOmitNull() As Boolean
            Return Me.IsNull(Me.tableT_ZaiHistoryTemp.IsZeigakuDenpyoOmitColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIsZeigakuDenpyoOmitNull()
            Me(Me.tableT_ZaiHistoryTemp.IsZeigakuDenpyoOmitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class T_ZaiHistoryTempRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ZaiHistoryTempRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As T_ZaiHistoryTempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As T_ZaiHistoryTempRow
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
