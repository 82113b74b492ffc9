'------------------------------------------------------------------------------
' Typed DataSet CZaiCfChoseiKamokuOutputData, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCfChoseiKamokuOutputData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiCfChoseiKamokuOutputData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCfChoseiKamokuOutputData"
    
    Private tableC_ZaiCfChoseiKamokuOutputData As C_ZaiCfChoseiKamokuOutputDataDataTable
    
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
            If (Not (ds.Tables("C_ZaiCfChoseiKamokuOutputData")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCfChoseiKamokuOutputDataDataTable(ds.Tables("C_ZaiCfChoseiKamokuOutputData")))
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
    Public ReadOnly Property C_ZaiCfChoseiKamokuOutputData() As C_ZaiCfChoseiKamokuOutputDataDataTable
        Get
            Return Me.tableC_ZaiCfChoseiKamokuOutputData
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
        Dim cln As CZaiCfChoseiKamokuOutputData = CType(MyBase.Clone,CZaiCfChoseiKamokuOutputData)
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
            If (Not (ds.Tables("C_ZaiCfChoseiKamokuOutputData")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCfChoseiKamokuOutputDataDataTable(ds.Tables("C_ZaiCfChoseiKamokuOutputData")))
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
        Me.tableC_ZaiCfChoseiKamokuOutputData = CType(MyBase.Tables("C_ZaiCfChoseiKamokuOutputData"),C_ZaiCfChoseiKamokuOutputDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiCfChoseiKamokuOutputData) Is Nothing) Then
                Me.tableC_ZaiCfChoseiKamokuOutputData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiCfChoseiKamokuOutputData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiCfChoseiKamokuOutputData = New C_ZaiCfChoseiKamokuOutputDataDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiCfChoseiKamokuOutputData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiCfChoseiKamokuOutputData() As Boolean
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
        Dim ds As CZaiCfChoseiKamokuOutputData = New CZaiCfChoseiKamokuOutputData()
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
    Public Delegate Sub C_ZaiCfChoseiKamokuOutputDataRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCfChoseiKamokuOutputDataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiCfChoseiKamokuOutputDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiCfChoseiKamokuOutputDataRow)
        
        Private columnChoseiInputKbn As Global.System.Data.DataColumn
        
        Private columnChoseiInputKbnName As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuCode As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuName As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuKbn As Global.System.Data.DataColumn
        
        Private columnBiko1 As Global.System.Data.DataColumn
        
        Private columnCfKamokuShukeiSaki1 As Global.System.Data.DataColumn
        
        Private columnKagenKbn As Global.System.Data.DataColumn
        
        Private columnZaimuChoseiKamokuCode As Global.System.Data.DataColumn
        
        Private columnZaimuKamokuName As Global.System.Data.DataColumn
        
        Private columnShikibetsuChoseiKamokuName As Global.System.Data.DataColumn
        
        Private columnShikibetsuKamokuKbn As Global.System.Data.DataColumn
        
        Private columnHojoCode As Global.System.Data.DataColumn
        
        Private columnHojoName As Global.System.Data.DataColumn
        
        Private columnInyoKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiCfChoseiKamokuOutputData"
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
        Public ReadOnly Property ChoseiInputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoseiInputKbnNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiInputKbnName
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
        Public ReadOnly Property Biko1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBiko1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CfKamokuShukeiSaki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCfKamokuShukeiSaki1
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
        Public ReadOnly Property ZaimuChoseiKamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaimuChoseiKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZaimuKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaimuKamokuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikibetsuChoseiKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikibetsuChoseiKamokuName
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
        Public ReadOnly Property HojoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiCfChoseiKamokuOutputDataRow
            Get
                Return CType(Me.Rows(index),C_ZaiCfChoseiKamokuOutputDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfChoseiKamokuOutputDataRowChanging As C_ZaiCfChoseiKamokuOutputDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfChoseiKamokuOutputDataRowChanged As C_ZaiCfChoseiKamokuOutputDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfChoseiKamokuOutputDataRowDeleting As C_ZaiCfChoseiKamokuOutputDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfChoseiKamokuOutputDataRowDeleted As C_ZaiCfChoseiKamokuOutputDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiCfChoseiKamokuOutputDataRow(ByVal row As C_ZaiCfChoseiKamokuOutputDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiCfChoseiKamokuOutputDataRow(ByVal ChoseiInputKbn As String, ByVal ChoseiInputKbnName As String, ByVal ChoseiKamokuCode As String, ByVal ChoseiKamokuName As String, ByVal ChoseiKamokuKbn As String, ByVal Biko1 As String, ByVal CfKamokuShukeiSaki1 As String, ByVal KagenKbn As String, ByVal ZaimuChoseiKamokuCode As String, ByVal ZaimuKamokuName As String, ByVal ShikibetsuChoseiKamokuName As String, ByVal ShikibetsuKamokuKbn As String, ByVal HojoCode As String, ByVal HojoName As String, ByVal InyoKbn As String) As C_ZaiCfChoseiKamokuOutputDataRow
            Dim rowC_ZaiCfChoseiKamokuOutputDataRow As C_ZaiCfChoseiKamokuOutputDataRow = CType(Me.NewRow,C_ZaiCfChoseiKamokuOutputDataRow)
            Dim columnValuesArray() As Object = New Object() {ChoseiInputKbn, ChoseiInputKbnName, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, Biko1, CfKamokuShukeiSaki1, KagenKbn, ZaimuChoseiKamokuCode, ZaimuKamokuName, ShikibetsuChoseiKamokuName, ShikibetsuKamokuKbn, HojoCode, HojoName, InyoKbn}
            rowC_ZaiCfChoseiKamokuOutputDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiCfChoseiKamokuOutputDataRow)
            Return rowC_ZaiCfChoseiKamokuOutputDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiCfChoseiKamokuOutputDataDataTable = CType(MyBase.Clone,C_ZaiCfChoseiKamokuOutputDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiCfChoseiKamokuOutputDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnChoseiInputKbn = MyBase.Columns("ChoseiInputKbn")
            Me.columnChoseiInputKbnName = MyBase.Columns("ChoseiInputKbnName")
            Me.columnChoseiKamokuCode = MyBase.Columns("ChoseiKamokuCode")
            Me.columnChoseiKamokuName = MyBase.Columns("ChoseiKamokuName")
            Me.columnChoseiKamokuKbn = MyBase.Columns("ChoseiKamokuKbn")
            Me.columnBiko1 = MyBase.Columns("Biko1")
            Me.columnCfKamokuShukeiSaki1 = MyBase.Columns("CfKamokuShukeiSaki1")
            Me.columnKagenKbn = MyBase.Columns("KagenKbn")
            Me.columnZaimuChoseiKamokuCode = MyBase.Columns("ZaimuChoseiKamokuCode")
            Me.columnZaimuKamokuName = MyBase.Columns("ZaimuKamokuName")
            Me.columnShikibetsuChoseiKamokuName = MyBase.Columns("ShikibetsuChoseiKamokuName")
            Me.columnShikibetsuKamokuKbn = MyBase.Columns("ShikibetsuKamokuKbn")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnHojoName = MyBase.Columns("HojoName")
            Me.columnInyoKbn = MyBase.Columns("InyoKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnChoseiInputKbn = New Global.System.Data.DataColumn("ChoseiInputKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiInputKbn)
            Me.columnChoseiInputKbnName = New Global.System.Data.DataColumn("ChoseiInputKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiInputKbnName)
            Me.columnChoseiKamokuCode = New Global.System.Data.DataColumn("ChoseiKamokuCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuCode)
            Me.columnChoseiKamokuName = New Global.System.Data.DataColumn("ChoseiKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuName)
            Me.columnChoseiKamokuKbn = New Global.System.Data.DataColumn("ChoseiKamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuKbn)
            Me.columnBiko1 = New Global.System.Data.DataColumn("Biko1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBiko1)
            Me.columnCfKamokuShukeiSaki1 = New Global.System.Data.DataColumn("CfKamokuShukeiSaki1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCfKamokuShukeiSaki1)
            Me.columnKagenKbn = New Global.System.Data.DataColumn("KagenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKagenKbn)
            Me.columnZaimuChoseiKamokuCode = New Global.System.Data.DataColumn("ZaimuChoseiKamokuCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaimuChoseiKamokuCode)
            Me.columnZaimuKamokuName = New Global.System.Data.DataColumn("ZaimuKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaimuKamokuName)
            Me.columnShikibetsuChoseiKamokuName = New Global.System.Data.DataColumn("ShikibetsuChoseiKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuChoseiKamokuName)
            Me.columnShikibetsuKamokuKbn = New Global.System.Data.DataColumn("ShikibetsuKamokuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuKbn)
            Me.columnHojoCode = New Global.System.Data.DataColumn("HojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnHojoName = New Global.System.Data.DataColumn("HojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoName)
            Me.columnInyoKbn = New Global.System.Data.DataColumn("InyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKbn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiCfChoseiKamokuOutputDataRow() As C_ZaiCfChoseiKamokuOutputDataRow
            Return CType(Me.NewRow,C_ZaiCfChoseiKamokuOutputDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiCfChoseiKamokuOutputDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiCfChoseiKamokuOutputDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCfChoseiKamokuOutputDataRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKamokuOutputDataRowChanged(Me, New C_ZaiCfChoseiKamokuOutputDataRowChangeEvent(CType(e.Row,C_ZaiCfChoseiKamokuOutputDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCfChoseiKamokuOutputDataRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKamokuOutputDataRowChanging(Me, New C_ZaiCfChoseiKamokuOutputDataRowChangeEvent(CType(e.Row,C_ZaiCfChoseiKamokuOutputDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCfChoseiKamokuOutputDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKamokuOutputDataRowDeleted(Me, New C_ZaiCfChoseiKamokuOutputDataRowChangeEvent(CType(e.Row,C_ZaiCfChoseiKamokuOutputDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCfChoseiKamokuOutputDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKamokuOutputDataRowDeleting(Me, New C_ZaiCfChoseiKamokuOutputDataRowChangeEvent(CType(e.Row,C_ZaiCfChoseiKamokuOutputDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiCfChoseiKamokuOutputDataRow(ByVal row As C_ZaiCfChoseiKamokuOutputDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCfChoseiKamokuOutputData = New CZaiCfChoseiKamokuOutputData()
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
            attribute2.FixedValue = "C_ZaiCfChoseiKamokuOutputDataDataTable"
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
    Partial Public Class C_ZaiCfChoseiKamokuOutputDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiCfChoseiKamokuOutputData As C_ZaiCfChoseiKamokuOutputDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCfChoseiKamokuOutputData = CType(Me.Table,C_ZaiCfChoseiKamokuOutputDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiInputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'ChoseiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiInputKbnName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'ChoseiInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'ChoseiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'ChoseiKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'ChoseiKamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBiko1() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.Biko1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.Biko1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Biko1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.Biko1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'Biko1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.Biko1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCfKamokuShukeiSaki1() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.CfKamokuShukeiSaki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.CfKamokuShukeiSaki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property CfKamokuShukeiSaki1() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.CfKamokuShukeiSaki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'CfKamokuShukeiSaki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.CfKamokuShukeiSaki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKagenKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.KagenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.KagenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KagenKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.KagenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'KagenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.KagenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZaimuChoseiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuChoseiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZaimuChoseiKamokuCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuChoseiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'ZaimuChoseiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZaimuKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZaimuKamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'ZaimuKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikibetsuChoseiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuChoseiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikibetsuChoseiKamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuChoseiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'ShikibetsuChoseiKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikibetsuKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikibetsuKamokuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'ShikibetsuKamokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'HojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'HojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKamokuOutputData.InyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKamokuOutputData.InyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKamokuOutputData' にある列 'InyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKamokuOutputData.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiInputKbnNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiInputKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiInputKbnNameNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiInputKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuCodeNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuNameNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuKbnNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ChoseiKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBiko1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.Biko1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBiko1Null()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.Biko1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCfKamokuShukeiSaki1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.CfKamokuShukeiSaki1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCfKamokuShukeiSaki1Null()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.CfKamokuShukeiSaki1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKagenKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.KagenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKagenKbnNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.KagenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZaimuChoseiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuChoseiKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZaimuChoseiKamokuCodeNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuChoseiKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZaimuKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZaimuKamokuNameNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ZaimuKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikibetsuChoseiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuChoseiKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikibetsuChoseiKamokuNameNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuChoseiKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikibetsuKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikibetsuKamokuKbnNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.ShikibetsuKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNameNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.HojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKamokuOutputData.InyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKbnNull()
            Me(Me.tableC_ZaiCfChoseiKamokuOutputData.InyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiCfChoseiKamokuOutputDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiCfChoseiKamokuOutputDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiCfChoseiKamokuOutputDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiCfChoseiKamokuOutputDataRow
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
