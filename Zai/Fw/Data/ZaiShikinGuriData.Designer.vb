'------------------------------------------------------------------------------
' Typed DataSet ZaiShikinGuriData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("ZaiShikinGuriData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ZaiShikinGuriData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "ZaiShikinGuriData"
    
    Private tableM_ZaiShikinGuri As M_ZaiShikinGuriDataTable
    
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
            If (Not (ds.Tables("M_ZaiShikinGuri")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiShikinGuriDataTable(ds.Tables("M_ZaiShikinGuri")))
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
    Public ReadOnly Property M_ZaiShikinGuri() As M_ZaiShikinGuriDataTable
        Get
            Return Me.tableM_ZaiShikinGuri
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
        Dim cln As ZaiShikinGuriData = CType(MyBase.Clone,ZaiShikinGuriData)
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
            If (Not (ds.Tables("M_ZaiShikinGuri")) Is Nothing) Then
                MyBase.Tables.Add(New M_ZaiShikinGuriDataTable(ds.Tables("M_ZaiShikinGuri")))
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
        Me.tableM_ZaiShikinGuri = CType(MyBase.Tables("M_ZaiShikinGuri"),M_ZaiShikinGuriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_ZaiShikinGuri) Is Nothing) Then
                Me.tableM_ZaiShikinGuri.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ZaiShikinGuriData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_ZaiShikinGuri = New M_ZaiShikinGuriDataTable()
        MyBase.Tables.Add(Me.tableM_ZaiShikinGuri)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_ZaiShikinGuri() As Boolean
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
        Dim ds As ZaiShikinGuriData = New ZaiShikinGuriData()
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
    Public Delegate Sub M_ZaiShikinGuriRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiShikinGuriRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_ZaiShikinGuriDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiShikinGuriRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKiKbn As Global.System.Data.DataColumn
        
        Private columnShikinGuriCode As Global.System.Data.DataColumn
        
        Private columnSetteiKbn As Global.System.Data.DataColumn
        
        Private columnTsuki13 As Global.System.Data.DataColumn
        
        Private columnTsuki12 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki13 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki13KessanNashi As Global.System.Data.DataColumn
        
        Private columnGyoshuKbn As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki1KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki2KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki3KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki4KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki5KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki6KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki7KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki8KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki9KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki10KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki11KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki12KessanNashi As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki1 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki2 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki3 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki4 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki5 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki6 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki7 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki8 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki9 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki10 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki11 As Global.System.Data.DataColumn
        
        Private columnShikinGuriJisseki12 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_ZaiShikinGuri"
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
        Public ReadOnly Property KiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SetteiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetteiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki13KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyoshuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoshuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki1KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki1KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki2KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki2KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki3KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki3KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki4KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki4KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki5KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki5KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki6KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki6KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki7KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki7KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki8KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki8KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki9KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki9KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki10KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki10KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki11KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki11KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki12KessanNashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikinGuriJisseki12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikinGuriJisseki12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiShikinGuriRow
            Get
                Return CType(Me.Rows(index),M_ZaiShikinGuriRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShikinGuriRowChanging As M_ZaiShikinGuriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShikinGuriRowChanged As M_ZaiShikinGuriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShikinGuriRowDeleting As M_ZaiShikinGuriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_ZaiShikinGuriRowDeleted As M_ZaiShikinGuriRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiShikinGuriRow(ByVal row As M_ZaiShikinGuriRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_ZaiShikinGuriRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String, ByVal ShikinGuriCode As String, ByVal SetteiKbn As String, ByVal Tsuki13 As String, ByVal Tsuki12 As Integer, ByVal ShikinGuriJisseki13 As Decimal, ByVal ShikinGuriJisseki13KessanNashi As Decimal, ByVal GyoshuKbn As String, ByVal ShikinGuriJisseki1KessanNashi As Decimal, ByVal ShikinGuriJisseki2KessanNashi As Decimal, ByVal ShikinGuriJisseki3KessanNashi As Decimal, ByVal ShikinGuriJisseki4KessanNashi As Decimal, ByVal ShikinGuriJisseki5KessanNashi As Decimal, ByVal ShikinGuriJisseki6KessanNashi As Decimal, ByVal ShikinGuriJisseki7KessanNashi As Decimal, ByVal ShikinGuriJisseki8KessanNashi As Decimal, ByVal ShikinGuriJisseki9KessanNashi As Decimal, ByVal ShikinGuriJisseki10KessanNashi As Decimal, ByVal ShikinGuriJisseki11KessanNashi As Decimal, ByVal ShikinGuriJisseki12KessanNashi As Decimal, ByVal ShikinGuriJisseki1 As Decimal, ByVal ShikinGuriJisseki2 As Decimal, ByVal ShikinGuriJisseki3 As Decimal, ByVal ShikinGuriJisseki4 As Decimal, ByVal ShikinGuriJisseki5 As Decimal, ByVal ShikinGuriJisseki6 As Decimal, ByVal ShikinGuriJisseki7 As Decimal, ByVal ShikinGuriJisseki8 As Decimal, ByVal ShikinGuriJisseki9 As Decimal, ByVal ShikinGuriJisseki10 As Decimal, ByVal ShikinGuriJisseki11 As Decimal, ByVal ShikinGuriJisseki12 As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_ZaiShikinGuriRow
            Dim rowM_ZaiShikinGuriRow As M_ZaiShikinGuriRow = CType(Me.NewRow,M_ZaiShikinGuriRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KiKbn, ShikinGuriCode, SetteiKbn, Tsuki13, Tsuki12, ShikinGuriJisseki13, ShikinGuriJisseki13KessanNashi, GyoshuKbn, ShikinGuriJisseki1KessanNashi, ShikinGuriJisseki2KessanNashi, ShikinGuriJisseki3KessanNashi, ShikinGuriJisseki4KessanNashi, ShikinGuriJisseki5KessanNashi, ShikinGuriJisseki6KessanNashi, ShikinGuriJisseki7KessanNashi, ShikinGuriJisseki8KessanNashi, ShikinGuriJisseki9KessanNashi, ShikinGuriJisseki10KessanNashi, ShikinGuriJisseki11KessanNashi, ShikinGuriJisseki12KessanNashi, ShikinGuriJisseki1, ShikinGuriJisseki2, ShikinGuriJisseki3, ShikinGuriJisseki4, ShikinGuriJisseki5, ShikinGuriJisseki6, ShikinGuriJisseki7, ShikinGuriJisseki8, ShikinGuriJisseki9, ShikinGuriJisseki10, ShikinGuriJisseki11, ShikinGuriJisseki12, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_ZaiShikinGuriRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_ZaiShikinGuriRow)
            Return rowM_ZaiShikinGuriRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDKiKbnShikinGuriCode(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KiKbn As String, ByVal ShikinGuriCode As String) As M_ZaiShikinGuriRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, KiKbn, ShikinGuriCode}),M_ZaiShikinGuriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_ZaiShikinGuriDataTable = CType(MyBase.Clone,M_ZaiShikinGuriDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_ZaiShikinGuriDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKiKbn = MyBase.Columns("KiKbn")
            Me.columnShikinGuriCode = MyBase.Columns("ShikinGuriCode")
            Me.columnSetteiKbn = MyBase.Columns("SetteiKbn")
            Me.columnTsuki13 = MyBase.Columns("Tsuki13")
            Me.columnTsuki12 = MyBase.Columns("Tsuki12")
            Me.columnShikinGuriJisseki13 = MyBase.Columns("ShikinGuriJisseki13")
            Me.columnShikinGuriJisseki13KessanNashi = MyBase.Columns("ShikinGuriJisseki13KessanNashi")
            Me.columnGyoshuKbn = MyBase.Columns("GyoshuKbn")
            Me.columnShikinGuriJisseki1KessanNashi = MyBase.Columns("ShikinGuriJisseki1KessanNashi")
            Me.columnShikinGuriJisseki2KessanNashi = MyBase.Columns("ShikinGuriJisseki2KessanNashi")
            Me.columnShikinGuriJisseki3KessanNashi = MyBase.Columns("ShikinGuriJisseki3KessanNashi")
            Me.columnShikinGuriJisseki4KessanNashi = MyBase.Columns("ShikinGuriJisseki4KessanNashi")
            Me.columnShikinGuriJisseki5KessanNashi = MyBase.Columns("ShikinGuriJisseki5KessanNashi")
            Me.columnShikinGuriJisseki6KessanNashi = MyBase.Columns("ShikinGuriJisseki6KessanNashi")
            Me.columnShikinGuriJisseki7KessanNashi = MyBase.Columns("ShikinGuriJisseki7KessanNashi")
            Me.columnShikinGuriJisseki8KessanNashi = MyBase.Columns("ShikinGuriJisseki8KessanNashi")
            Me.columnShikinGuriJisseki9KessanNashi = MyBase.Columns("ShikinGuriJisseki9KessanNashi")
            Me.columnShikinGuriJisseki10KessanNashi = MyBase.Columns("ShikinGuriJisseki10KessanNashi")
            Me.columnShikinGuriJisseki11KessanNashi = MyBase.Columns("ShikinGuriJisseki11KessanNashi")
            Me.columnShikinGuriJisseki12KessanNashi = MyBase.Columns("ShikinGuriJisseki12KessanNashi")
            Me.columnShikinGuriJisseki1 = MyBase.Columns("ShikinGuriJisseki1")
            Me.columnShikinGuriJisseki2 = MyBase.Columns("ShikinGuriJisseki2")
            Me.columnShikinGuriJisseki3 = MyBase.Columns("ShikinGuriJisseki3")
            Me.columnShikinGuriJisseki4 = MyBase.Columns("ShikinGuriJisseki4")
            Me.columnShikinGuriJisseki5 = MyBase.Columns("ShikinGuriJisseki5")
            Me.columnShikinGuriJisseki6 = MyBase.Columns("ShikinGuriJisseki6")
            Me.columnShikinGuriJisseki7 = MyBase.Columns("ShikinGuriJisseki7")
            Me.columnShikinGuriJisseki8 = MyBase.Columns("ShikinGuriJisseki8")
            Me.columnShikinGuriJisseki9 = MyBase.Columns("ShikinGuriJisseki9")
            Me.columnShikinGuriJisseki10 = MyBase.Columns("ShikinGuriJisseki10")
            Me.columnShikinGuriJisseki11 = MyBase.Columns("ShikinGuriJisseki11")
            Me.columnShikinGuriJisseki12 = MyBase.Columns("ShikinGuriJisseki12")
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
            Me.columnKiKbn = New Global.System.Data.DataColumn("KiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiKbn)
            Me.columnShikinGuriCode = New Global.System.Data.DataColumn("ShikinGuriCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriCode)
            Me.columnSetteiKbn = New Global.System.Data.DataColumn("SetteiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetteiKbn)
            Me.columnTsuki13 = New Global.System.Data.DataColumn("Tsuki13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki13)
            Me.columnTsuki12 = New Global.System.Data.DataColumn("Tsuki12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsuki12)
            Me.columnShikinGuriJisseki13 = New Global.System.Data.DataColumn("ShikinGuriJisseki13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki13)
            Me.columnShikinGuriJisseki13KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki13KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki13KessanNashi)
            Me.columnGyoshuKbn = New Global.System.Data.DataColumn("GyoshuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoshuKbn)
            Me.columnShikinGuriJisseki1KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki1KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki1KessanNashi)
            Me.columnShikinGuriJisseki2KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki2KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki2KessanNashi)
            Me.columnShikinGuriJisseki3KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki3KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki3KessanNashi)
            Me.columnShikinGuriJisseki4KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki4KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki4KessanNashi)
            Me.columnShikinGuriJisseki5KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki5KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki5KessanNashi)
            Me.columnShikinGuriJisseki6KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki6KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki6KessanNashi)
            Me.columnShikinGuriJisseki7KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki7KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki7KessanNashi)
            Me.columnShikinGuriJisseki8KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki8KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki8KessanNashi)
            Me.columnShikinGuriJisseki9KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki9KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki9KessanNashi)
            Me.columnShikinGuriJisseki10KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki10KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki10KessanNashi)
            Me.columnShikinGuriJisseki11KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki11KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki11KessanNashi)
            Me.columnShikinGuriJisseki12KessanNashi = New Global.System.Data.DataColumn("ShikinGuriJisseki12KessanNashi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki12KessanNashi)
            Me.columnShikinGuriJisseki1 = New Global.System.Data.DataColumn("ShikinGuriJisseki1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki1)
            Me.columnShikinGuriJisseki2 = New Global.System.Data.DataColumn("ShikinGuriJisseki2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki2)
            Me.columnShikinGuriJisseki3 = New Global.System.Data.DataColumn("ShikinGuriJisseki3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki3)
            Me.columnShikinGuriJisseki4 = New Global.System.Data.DataColumn("ShikinGuriJisseki4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki4)
            Me.columnShikinGuriJisseki5 = New Global.System.Data.DataColumn("ShikinGuriJisseki5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki5)
            Me.columnShikinGuriJisseki6 = New Global.System.Data.DataColumn("ShikinGuriJisseki6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki6)
            Me.columnShikinGuriJisseki7 = New Global.System.Data.DataColumn("ShikinGuriJisseki7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki7)
            Me.columnShikinGuriJisseki8 = New Global.System.Data.DataColumn("ShikinGuriJisseki8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki8)
            Me.columnShikinGuriJisseki9 = New Global.System.Data.DataColumn("ShikinGuriJisseki9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki9)
            Me.columnShikinGuriJisseki10 = New Global.System.Data.DataColumn("ShikinGuriJisseki10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki10)
            Me.columnShikinGuriJisseki11 = New Global.System.Data.DataColumn("ShikinGuriJisseki11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki11)
            Me.columnShikinGuriJisseki12 = New Global.System.Data.DataColumn("ShikinGuriJisseki12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikinGuriJisseki12)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnKiKbn, Me.columnShikinGuriCode}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnKiKbn.AllowDBNull = false
            Me.columnShikinGuriCode.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_ZaiShikinGuriRow() As M_ZaiShikinGuriRow
            Return CType(Me.NewRow,M_ZaiShikinGuriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_ZaiShikinGuriRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_ZaiShikinGuriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_ZaiShikinGuriRowChangedEvent) Is Nothing) Then
                RaiseEvent M_ZaiShikinGuriRowChanged(Me, New M_ZaiShikinGuriRowChangeEvent(CType(e.Row,M_ZaiShikinGuriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiShikinGuriRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiShikinGuriRowChanging(Me, New M_ZaiShikinGuriRowChangeEvent(CType(e.Row,M_ZaiShikinGuriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiShikinGuriRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiShikinGuriRowDeleted(Me, New M_ZaiShikinGuriRowChangeEvent(CType(e.Row,M_ZaiShikinGuriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiShikinGuriRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiShikinGuriRowDeleting(Me, New M_ZaiShikinGuriRowChangeEvent(CType(e.Row,M_ZaiShikinGuriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiShikinGuriRow(ByVal row As M_ZaiShikinGuriRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiShikinGuriData = New ZaiShikinGuriData()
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
            attribute2.FixedValue = "M_ZaiShikinGuriDataTable"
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
    Partial Public Class M_ZaiShikinGuriRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiShikinGuri As M_ZaiShikinGuriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiShikinGuri = CType(Me.Table,M_ZaiShikinGuriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiShikinGuri.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiShikinGuri.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.KiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KiKbn() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiShikinGuri.KiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriCode() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriCode() As String
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiShikinGuri.ShikinGuriCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSetteiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.SetteiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.SetteiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SetteiKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiShikinGuri.SetteiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'SetteiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.SetteiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki13() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.Tsuki13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.Tsuki13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki13() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiShikinGuri.Tsuki13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'Tsuki13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.Tsuki13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki12() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.Tsuki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki12() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiShikinGuri.Tsuki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'Tsuki12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki13() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki13() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki13KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki13KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki13KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoshuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.GyoshuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.GyoshuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoshuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiShikinGuri.GyoshuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'GyoshuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.GyoshuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki1KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki1KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki1KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki2KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki2KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki2KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki3KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki3KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki3KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki4KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki4KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki4KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki5KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki5KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki5KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki6KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki6KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki6KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki7KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki7KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki7KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki8KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki8KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki8KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki9KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki9KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki9KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki10KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki10KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki10KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki11KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki11KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki11KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki12KessanNashi() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki12KessanNashi() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki12KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki1() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki1() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki2() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki2() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki3() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki3() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki4() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki4() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki5() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki5() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki6() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki6() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki7() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki7() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki8() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki8() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki9() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki9() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki10() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki10() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki11() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki11() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriJisseki12() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriJisseki12() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'ShikinGuriJisseki12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiShikinGuri.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiShikinGuri.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiShikinGuri.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiShikinGuri.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiShikinGuri' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiShikinGuri.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSetteiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.SetteiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSetteiKbnNull()
            Me(Me.tableM_ZaiShikinGuri.SetteiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki13Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.Tsuki13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki13Null()
            Me(Me.tableM_ZaiShikinGuri.Tsuki13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsuki12Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.Tsuki12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsuki12Null()
            Me(Me.tableM_ZaiShikinGuri.Tsuki12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki13Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki13Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki13KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoshuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.GyoshuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoshuKbnNull()
            Me(Me.tableM_ZaiShikinGuri.GyoshuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki1KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki2KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki3KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki4KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki5KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki6KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki7KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki8KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki9KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki10KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki11KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12KessanNashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki12KessanNashiNull()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki1Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki1Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki2Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki2Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki3Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki3Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki4Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki4Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki5Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki5Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki6Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki6Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki7Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki7Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki8Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki8Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki9Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki9Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki10Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki10Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki11Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki11Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikinGuriJisseki12Null() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikinGuriJisseki12Null()
            Me(Me.tableM_ZaiShikinGuri.ShikinGuriJisseki12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiShikinGuri.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiShikinGuri.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiShikinGuri.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiShikinGuri.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiShikinGuriRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiShikinGuriRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiShikinGuriRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiShikinGuriRow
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
