Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData"
    
    Private tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable
    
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
            If (Not (ds.Tables("C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable(ds.Tables("C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai")))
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
    Public ReadOnly Property C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai() As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable
        Get
            Return Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai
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
        Dim cln As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData = CType(MyBase.Clone,CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData)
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
            If (Not (ds.Tables("C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable(ds.Tables("C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai")))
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
        Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai = CType(MyBase.Tables("C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai"),C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai) Is Nothing) Then
                Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.InitVars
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
        Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai = New C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable()
        MyBase.Tables.Add(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai() As Boolean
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
        Dim ds As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData = New CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData()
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
    Public Delegate Sub C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow)
        
        Private columnSortNumber As Global.System.Data.DataColumn
        
        Private columnKamokuName1 As Global.System.Data.DataColumn
        
        Private columnKamokuName2 As Global.System.Data.DataColumn
        
        Private columnZenzenkiKingaku As Global.System.Data.DataColumn
        
        Private columnZenkiKingaku As Global.System.Data.DataColumn
        
        Private columnTokiKingaku As Global.System.Data.DataColumn
        
        Private columnAmikakeKbn As Global.System.Data.DataColumn
        
        Private columnMidashiMeisaiKbn As Global.System.Data.DataColumn
        
        Private columnCFKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKasenKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai"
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
        Public ReadOnly Property SortNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenzenkiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenzenkiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmikakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmikakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MidashiMeisaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMidashiMeisaiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CFKamokuNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCFKamokuNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KasenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasenKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow
            Get
                Return CType(Me.Rows(index),C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChanging As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChanged As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowDeleting As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowDeleted As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow(ByVal row As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow(ByVal SortNumber As Integer, ByVal KamokuName1 As String, ByVal KamokuName2 As String, ByVal ZenzenkiKingaku As Decimal, ByVal ZenkiKingaku As Decimal, ByVal TokiKingaku As Decimal, ByVal AmikakeKbn As String, ByVal MidashiMeisaiKbn As String, ByVal CFKamokuNaibuID As Integer, ByVal KasenKbn As String) As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow
            Dim rowC_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow = CType(Me.NewRow,C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {SortNumber, KamokuName1, KamokuName2, ZenzenkiKingaku, ZenkiKingaku, TokiKingaku, AmikakeKbn, MidashiMeisaiKbn, CFKamokuNaibuID, KasenKbn}
            rowC_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow)
            Return rowC_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable = CType(MyBase.Clone,C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSortNumber = MyBase.Columns("SortNumber")
            Me.columnKamokuName1 = MyBase.Columns("KamokuName1")
            Me.columnKamokuName2 = MyBase.Columns("KamokuName2")
            Me.columnZenzenkiKingaku = MyBase.Columns("ZenzenkiKingaku")
            Me.columnZenkiKingaku = MyBase.Columns("ZenkiKingaku")
            Me.columnTokiKingaku = MyBase.Columns("TokiKingaku")
            Me.columnAmikakeKbn = MyBase.Columns("AmikakeKbn")
            Me.columnMidashiMeisaiKbn = MyBase.Columns("MidashiMeisaiKbn")
            Me.columnCFKamokuNaibuID = MyBase.Columns("CFKamokuNaibuID")
            Me.columnKasenKbn = MyBase.Columns("KasenKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSortNumber = New Global.System.Data.DataColumn("SortNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNumber)
            Me.columnKamokuName1 = New Global.System.Data.DataColumn("KamokuName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName1)
            Me.columnKamokuName2 = New Global.System.Data.DataColumn("KamokuName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName2)
            Me.columnZenzenkiKingaku = New Global.System.Data.DataColumn("ZenzenkiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenzenkiKingaku)
            Me.columnZenkiKingaku = New Global.System.Data.DataColumn("ZenkiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKingaku)
            Me.columnTokiKingaku = New Global.System.Data.DataColumn("TokiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKingaku)
            Me.columnAmikakeKbn = New Global.System.Data.DataColumn("AmikakeKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmikakeKbn)
            Me.columnMidashiMeisaiKbn = New Global.System.Data.DataColumn("MidashiMeisaiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMidashiMeisaiKbn)
            Me.columnCFKamokuNaibuID = New Global.System.Data.DataColumn("CFKamokuNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCFKamokuNaibuID)
            Me.columnKasenKbn = New Global.System.Data.DataColumn("KasenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenKbn)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow() As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow
            Return CType(Me.NewRow,C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChanged(Me, New C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChanging(Me, New C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowDeleted(Me, New C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowDeleting(Me, New C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEvent(CType(e.Row,C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow(ByVal row As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData = New CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData()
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
            attribute2.FixedValue = "C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable"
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
    Public Class C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai = CType(Me.Table,C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSortNumber() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.SortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.SortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SortNumber() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.SortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai' にある列 'SortNumber' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.SortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuName1() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai' にある列 'KamokuName1' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuName2() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai' にある列 'KamokuName2' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenzenkiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenzenkiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenzenkiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai' にある列 'ZenzenkiKingaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenzenkiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenkiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenkiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenkiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai' にある列 'ZenkiKingaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenkiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.TokiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.TokiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.TokiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai' にある列 'TokiKingaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.TokiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAmikakeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.AmikakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.AmikakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AmikakeKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.AmikakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai' にある列 'AmikakeKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.AmikakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMidashiMeisaiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MidashiMeisaiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai' にある列 'MidashiMeisaiKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCFKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.CFKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.CFKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CFKamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.CFKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai' にある列 'CFKamokuNaibuID' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.CFKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasenKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KasenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasenKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KasenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai' にある列 'KasenKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KasenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.SortNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortNumberNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.SortNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuName1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuName1Null()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuName2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuName2Null()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KamokuName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenzenkiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenzenkiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenzenkiKingakuNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenzenkiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenkiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiKingakuNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.ZenkiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.TokiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKingakuNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.TokiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAmikakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.AmikakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAmikakeKbnNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.AmikakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMidashiMeisaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMidashiMeisaiKbnNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.MidashiMeisaiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCFKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.CFKamokuNaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCFKamokuNaibuIDNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.CFKamokuNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasenKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KasenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasenKbnNull()
            Me(Me.tableC_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.KasenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow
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
