'------------------------------------------------------------------------------
' Typed DataSet CZaiCfChoseiKakuninHyoZaiOutputMeisai, written from the tables and columns its callers use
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
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCfChoseiKakuninHyoZaiOutputMeisai"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CZaiCfChoseiKakuninHyoZaiOutputMeisai
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCfChoseiKakuninHyoZaiOutputMeisai"
    
    Private tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiCfChoseiKakuninHyoZaiOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable(ds.Tables("C_ZaiCfChoseiKakuninHyoZaiOutputMeisai")))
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
    Public ReadOnly Property C_ZaiCfChoseiKakuninHyoZaiOutputMeisai() As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable
        Get
            Return Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai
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
        Dim cln As CZaiCfChoseiKakuninHyoZaiOutputMeisai = CType(MyBase.Clone,CZaiCfChoseiKakuninHyoZaiOutputMeisai)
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
            If (Not (ds.Tables("C_ZaiCfChoseiKakuninHyoZaiOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable(ds.Tables("C_ZaiCfChoseiKakuninHyoZaiOutputMeisai")))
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
        Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai = CType(MyBase.Tables("C_ZaiCfChoseiKakuninHyoZaiOutputMeisai"),C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai) Is Nothing) Then
                Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "CZaiCfChoseiKakuninHyoZaiOutputMeisai"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai = New C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiCfChoseiKakuninHyoZaiOutputMeisai() As Boolean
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
        Dim ds As CZaiCfChoseiKakuninHyoZaiOutputMeisai = New CZaiCfChoseiKakuninHyoZaiOutputMeisai()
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
    Public Delegate Sub C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow)
        
        Private columnKingaku As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuCode As Global.System.Data.DataColumn
        
        Private columnChoseiKamokuName As Global.System.Data.DataColumn
        
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnKamokuName As Global.System.Data.DataColumn
        
        Private columnHojoCode As Global.System.Data.DataColumn
        
        Private columnHojoName As Global.System.Data.DataColumn
        
        Private columnInyoKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiCfChoseiKakuninHyoZaiOutputMeisai"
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
        Public ReadOnly Property KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingaku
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
        Public ReadOnly Property KamokuCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChanging As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChanged As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowDeleting As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowDeleted As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow(ByVal row As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow(ByVal Kingaku As Decimal, ByVal ChoseiKamokuCode As String, ByVal ChoseiKamokuName As String, ByVal KamokuCode As Integer, ByVal KamokuName As String, ByVal HojoCode As String, ByVal HojoName As String, ByVal InyoKbn As String) As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow
            Dim rowC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow = CType(Me.NewRow,C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {Kingaku, ChoseiKamokuCode, ChoseiKamokuName, KamokuCode, KamokuName, HojoCode, HojoName, InyoKbn}
            rowC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow)
            Return rowC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable = CType(MyBase.Clone,C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnChoseiKamokuCode = MyBase.Columns("ChoseiKamokuCode")
            Me.columnChoseiKamokuName = MyBase.Columns("ChoseiKamokuName")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuName = MyBase.Columns("KamokuName")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnHojoName = MyBase.Columns("HojoName")
            Me.columnInyoKbn = MyBase.Columns("InyoKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKingaku = New Global.System.Data.DataColumn("Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
            Me.columnChoseiKamokuCode = New Global.System.Data.DataColumn("ChoseiKamokuCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuCode)
            Me.columnChoseiKamokuName = New Global.System.Data.DataColumn("ChoseiKamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuName)
            Me.columnKamokuCode = New Global.System.Data.DataColumn("KamokuCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuName = New Global.System.Data.DataColumn("KamokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnHojoCode = New Global.System.Data.DataColumn("HojoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnHojoName = New Global.System.Data.DataColumn("HojoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoName)
            Me.columnInyoKbn = New Global.System.Data.DataColumn("InyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKbn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow() As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow
            Return CType(Me.NewRow,C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChanged(Me, New C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChanging(Me, New C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowDeleted(Me, New C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowDeleting(Me, New C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow(ByVal row As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCfChoseiKakuninHyoZaiOutputMeisai = New CZaiCfChoseiKakuninHyoZaiOutputMeisai()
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
            attribute2.FixedValue = "C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable"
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
    Partial Public Class C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai = CType(Me.Table,C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKakuninHyoZaiOutputMeisai' にある列 'Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKakuninHyoZaiOutputMeisai' にある列 'ChoseiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseiKamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKakuninHyoZaiOutputMeisai' にある列 'ChoseiKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCode() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKakuninHyoZaiOutputMeisai' にある列 'KamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKakuninHyoZaiOutputMeisai' にある列 'KamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKakuninHyoZaiOutputMeisai' にある列 'HojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKakuninHyoZaiOutputMeisai' にある列 'HojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.InyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InyoKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.InyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCfChoseiKakuninHyoZaiOutputMeisai' にある列 'InyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.InyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKingakuNull()
            Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuCodeNull()
            Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKamokuNameNull()
            Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.ChoseiKamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuNameNull()
            Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.KamokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojoNameNull()
            Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.HojoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.InyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInyoKbnNull()
            Me(Me.tableC_ZaiCfChoseiKakuninHyoZaiOutputMeisai.InyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow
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
