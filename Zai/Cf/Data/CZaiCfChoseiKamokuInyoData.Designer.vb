'------------------------------------------------------------------------------
' Typed DataSet CZaiCfChoseiKamokuInyoData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCfChoseiKamokuInyoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiCfChoseiKamokuInyoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCfChoseiKamokuInyoData"
    
    Private tableCZaiCfChoseiKamokuInyoData As CZaiCfChoseiKamokuInyoDataDataTable
    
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
            If (Not (ds.Tables("CZaiCfChoseiKamokuInyoData")) Is Nothing) Then
                MyBase.Tables.Add(New CZaiCfChoseiKamokuInyoDataDataTable(ds.Tables("CZaiCfChoseiKamokuInyoData")))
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
    Public ReadOnly Property CZaiCfChoseiKamokuInyoData() As CZaiCfChoseiKamokuInyoDataDataTable
        Get
            Return Me.tableCZaiCfChoseiKamokuInyoData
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
        Dim cln As CZaiCfChoseiKamokuInyoData = CType(MyBase.Clone,CZaiCfChoseiKamokuInyoData)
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
            If (Not (ds.Tables("CZaiCfChoseiKamokuInyoData")) Is Nothing) Then
                MyBase.Tables.Add(New CZaiCfChoseiKamokuInyoDataDataTable(ds.Tables("CZaiCfChoseiKamokuInyoData")))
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
        Me.tableCZaiCfChoseiKamokuInyoData = CType(MyBase.Tables("CZaiCfChoseiKamokuInyoData"),CZaiCfChoseiKamokuInyoDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCZaiCfChoseiKamokuInyoData) Is Nothing) Then
                Me.tableCZaiCfChoseiKamokuInyoData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiCfChoseiKamokuInyoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCZaiCfChoseiKamokuInyoData = New CZaiCfChoseiKamokuInyoDataDataTable()
        MyBase.Tables.Add(Me.tableCZaiCfChoseiKamokuInyoData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCZaiCfChoseiKamokuInyoData() As Boolean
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
        Dim ds As CZaiCfChoseiKamokuInyoData = New CZaiCfChoseiKamokuInyoData()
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
    Public Delegate Sub CZaiCfChoseiKamokuInyoDataRowChangeEventHandler(ByVal sender As Object, ByVal e As CZaiCfChoseiKamokuInyoDataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CZaiCfChoseiKamokuInyoDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of CZaiCfChoseiKamokuInyoDataRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnChoseiInputKbn As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnDisplayOrder As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuCode As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuName As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuKbn As Global.System.Data.DataColumn
        
        Private columnDeleteKahiKbn As Global.System.Data.DataColumn
        
        Private columnBiko As Global.System.Data.DataColumn
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnShikibetsuKamokuKbn As Global.System.Data.DataColumn
        
        Private columnShosaiChoseiInputKbn As Global.System.Data.DataColumn
        
        Private columnShikibetsuKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKagenKbn As Global.System.Data.DataColumn
        
        Private columnInyoKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CZaiCfChoseiKamokuInyoData"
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
        Public ReadOnly Property ChoseiInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoseiKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplayOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoseiKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoseiKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoseiKamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKamokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeleteKahiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleteKahiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BikoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBiko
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
        Public ReadOnly Property ShikibetsuKamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikibetsuKamokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShosaiChoseiInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShosaiChoseiInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikibetsuKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikibetsuKamokuNaibuID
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
        Public ReadOnly Property KagenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKagenKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CZaiCfChoseiKamokuInyoDataRow
            Get
                Return CType(Me.Rows(index),CZaiCfChoseiKamokuInyoDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CZaiCfChoseiKamokuInyoDataRowChanging As CZaiCfChoseiKamokuInyoDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CZaiCfChoseiKamokuInyoDataRowChanged As CZaiCfChoseiKamokuInyoDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CZaiCfChoseiKamokuInyoDataRowDeleting As CZaiCfChoseiKamokuInyoDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CZaiCfChoseiKamokuInyoDataRowDeleted As CZaiCfChoseiKamokuInyoDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCZaiCfChoseiKamokuInyoDataRow(ByVal row As CZaiCfChoseiKamokuInyoDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCZaiCfChoseiKamokuInyoDataRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Integer, ByVal DisplayOrder As Integer, ByVal ChoseiKamokuCode As String, ByVal ChoseiKamokuName As String, ByVal ChoseiKamokuKbn As String, ByVal DeleteKahiKbn As Boolean, ByVal Biko As String, ByVal Renban As Integer, ByVal ShikibetsuKamokuKbn As String, ByVal ShosaiChoseiInputKbn As String, ByVal ShikibetsuKamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, ByVal KagenKbn As String, ByVal InyoKbn As String) As CZaiCfChoseiKamokuInyoDataRow
            Dim rowCZaiCfChoseiKamokuInyoDataRow As CZaiCfChoseiKamokuInyoDataRow = CType(Me.NewRow,CZaiCfChoseiKamokuInyoDataRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko, Renban, ShikibetsuKamokuKbn, ShosaiChoseiInputKbn, ShikibetsuKamokuNaibuID, HojoNaibuID, KagenKbn, InyoKbn}
            rowCZaiCfChoseiKamokuInyoDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCZaiCfChoseiKamokuInyoDataRow)
            Return rowCZaiCfChoseiKamokuInyoDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CZaiCfChoseiKamokuInyoDataDataTable = CType(MyBase.Clone,CZaiCfChoseiKamokuInyoDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CZaiCfChoseiKamokuInyoDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnChoseiInputKbn = MyBase.Columns("ChoseiInputKbn")
            Me.columnChoseiKamokuNaibuID = MyBase.Columns("ChoseiKamokuNaibuID")
            Me.columnDisplayOrder = MyBase.Columns("DisplayOrder")
            Me.columnChoseiKamokuCode = MyBase.Columns("ChoseiKamokuCode")
            Me.columnChoseiKamokuName = MyBase.Columns("ChoseiKamokuName")
            Me.columnChoseiKamokuKbn = MyBase.Columns("ChoseiKamokuKbn")
            Me.columnDeleteKahiKbn = MyBase.Columns("DeleteKahiKbn")
            Me.columnBiko = MyBase.Columns("Biko")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnShikibetsuKamokuKbn = MyBase.Columns("ShikibetsuKamokuKbn")
            Me.columnShosaiChoseiInputKbn = MyBase.Columns("ShosaiChoseiInputKbn")
            Me.columnShikibetsuKamokuNaibuID = MyBase.Columns("ShikibetsuKamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnKagenKbn = MyBase.Columns("KagenKbn")
            Me.columnInyoKbn = MyBase.Columns("InyoKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnChoseiInputKbn = New Global.System.Data.DataColumn("ChoseiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiInputKbn)
            Me.columnChoseiKamokuNaibuID = New Global.System.Data.DataColumn("ChoseiKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuNaibuID)
            Me.columnDisplayOrder = New Global.System.Data.DataColumn("DisplayOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayOrder)
            Me.columnChoseiKamokuCode = New Global.System.Data.DataColumn("ChoseiKamokuCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuCode)
            Me.columnChoseiKamokuName = New Global.System.Data.DataColumn("ChoseiKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuName)
            Me.columnChoseiKamokuKbn = New Global.System.Data.DataColumn("ChoseiKamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuKbn)
            Me.columnDeleteKahiKbn = New Global.System.Data.DataColumn("DeleteKahiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleteKahiKbn)
            Me.columnBiko = New Global.System.Data.DataColumn("Biko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBiko)
            Me.columnRenban = New Global.System.Data.DataColumn("Renban", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenban)
            Me.columnShikibetsuKamokuKbn = New Global.System.Data.DataColumn("ShikibetsuKamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuKbn)
            Me.columnShosaiChoseiInputKbn = New Global.System.Data.DataColumn("ShosaiChoseiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShosaiChoseiInputKbn)
            Me.columnShikibetsuKamokuNaibuID = New Global.System.Data.DataColumn("ShikibetsuKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuNaibuID)
            Me.columnHojoNaibuID = New Global.System.Data.DataColumn("HojoNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnKagenKbn = New Global.System.Data.DataColumn("KagenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKagenKbn)
            Me.columnInyoKbn = New Global.System.Data.DataColumn("InyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKbn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCZaiCfChoseiKamokuInyoDataRow() As CZaiCfChoseiKamokuInyoDataRow
            Return CType(Me.NewRow,CZaiCfChoseiKamokuInyoDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CZaiCfChoseiKamokuInyoDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CZaiCfChoseiKamokuInyoDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CZaiCfChoseiKamokuInyoDataRowChangedEvent) Is Nothing) Then
                RaiseEvent CZaiCfChoseiKamokuInyoDataRowChanged(Me, New CZaiCfChoseiKamokuInyoDataRowChangeEvent(CType(e.Row,CZaiCfChoseiKamokuInyoDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CZaiCfChoseiKamokuInyoDataRowChangingEvent) Is Nothing) Then
                RaiseEvent CZaiCfChoseiKamokuInyoDataRowChanging(Me, New CZaiCfChoseiKamokuInyoDataRowChangeEvent(CType(e.Row,CZaiCfChoseiKamokuInyoDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CZaiCfChoseiKamokuInyoDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent CZaiCfChoseiKamokuInyoDataRowDeleted(Me, New CZaiCfChoseiKamokuInyoDataRowChangeEvent(CType(e.Row,CZaiCfChoseiKamokuInyoDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CZaiCfChoseiKamokuInyoDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent CZaiCfChoseiKamokuInyoDataRowDeleting(Me, New CZaiCfChoseiKamokuInyoDataRowChangeEvent(CType(e.Row,CZaiCfChoseiKamokuInyoDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCZaiCfChoseiKamokuInyoDataRow(ByVal row As CZaiCfChoseiKamokuInyoDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCfChoseiKamokuInyoData = New CZaiCfChoseiKamokuInyoData()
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
            attribute2.FixedValue = "CZaiCfChoseiKamokuInyoDataDataTable"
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
    Partial Public Class CZaiCfChoseiKamokuInyoDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableCZaiCfChoseiKamokuInyoData As CZaiCfChoseiKamokuInyoDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCZaiCfChoseiKamokuInyoData = CType(Me.Table,CZaiCfChoseiKamokuInyoDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoData.JimushoIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'JimushoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoData.NaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'NaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiInputKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiInputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'ChoseiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'ChoseiKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDisplayOrder() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.DisplayOrderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.DisplayOrderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DisplayOrder() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoData.DisplayOrderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'DisplayOrder' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.DisplayOrderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuCode() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'ChoseiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuName() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'ChoseiKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'ChoseiKamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDeleteKahiKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.DeleteKahiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.DeleteKahiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DeleteKahiKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableCZaiCfChoseiKamokuInyoData.DeleteKahiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'DeleteKahiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.DeleteKahiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBiko() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.BikoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.BikoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Biko() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoData.BikoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'Biko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.BikoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenban() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.RenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Renban() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoData.RenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'Renban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.RenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikibetsuKamokuKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikibetsuKamokuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'ShikibetsuKamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShosaiChoseiInputKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.ShosaiChoseiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ShosaiChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShosaiChoseiInputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoData.ShosaiChoseiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'ShosaiChoseiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ShosaiChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikibetsuKamokuNaibuID() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikibetsuKamokuNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'ShikibetsuKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.HojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableCZaiCfChoseiKamokuInyoData.HojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'HojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKagenKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.KagenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.KagenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KagenKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoData.KagenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'KagenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.KagenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKbn() As Object
            Get
                Return Me(Me.tableCZaiCfChoseiKamokuInyoData.InyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableCZaiCfChoseiKamokuInyoData.InyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CZaiCfChoseiKamokuInyoData' にある列 'InyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCZaiCfChoseiKamokuInyoData.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiInputKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuNaibuIDNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplayOrderNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.DisplayOrderColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplayOrderNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.DisplayOrderColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuCodeNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuNameNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.ChoseiKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleteKahiKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.DeleteKahiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleteKahiKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.DeleteKahiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBikoNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.BikoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBikoNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.BikoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenbanNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.RenbanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenbanNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.RenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikibetsuKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikibetsuKamokuKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShosaiChoseiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.ShosaiChoseiInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShosaiChoseiInputKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.ShosaiChoseiInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikibetsuKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikibetsuKamokuNaibuIDNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.ShikibetsuKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.HojoNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNaibuIDNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.HojoNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKagenKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.KagenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKagenKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.KagenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableCZaiCfChoseiKamokuInyoData.InyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKbnNull()
            Me(Me.tableCZaiCfChoseiKamokuInyoData.InyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CZaiCfChoseiKamokuInyoDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CZaiCfChoseiKamokuInyoDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CZaiCfChoseiKamokuInyoDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CZaiCfChoseiKamokuInyoDataRow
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
